Partial Class BuquesOperacionBuques
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuquesOperacionBuques))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DETGRAL", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDBUQUE")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CVEPRODUCTO")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMBALAJE")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TONELADAS")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CVEEQUIPO")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDADEQ")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VIA")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMPRODUCTO", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMEMBALAJE")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMEQUIPO")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMVIA")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IDENCABEZADO")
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
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DETCONT", -1)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDBUQUE")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CAPACIDAD")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESTADOCONTE")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CVEEQUIPO")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDADEQ")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VIA")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMEQUIPO")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMVIA")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IDENCABEZADO")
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
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DETVEHICULOS", -1)
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDBUQUE")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MARCA")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MODELO")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CVEEQUIPO")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDADEQ")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VIA")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMEQUIPO")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMVIA")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMMARCA")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMMODELO")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IDENCABEZADO")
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
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIEMPO", -1)
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDBUQUE")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIEMPO")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CVEDEMORA")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPOSUCESO")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMDEMORA")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMSUCESO", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IDENCABEZADO")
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
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.BtnBorrarCgaGral = New Infragistics.Win.Misc.UltraButton
        Me.btnAgregarCgaGral = New Infragistics.Win.Misc.UltraButton
        Me.GridCargaSuelta = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DETGRALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSOperacionBuquesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_OperacionBuques = New VALMELIX.DS_OperacionBuques
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.BtnBorrarCont = New Infragistics.Win.Misc.UltraButton
        Me.BtnAgregarCont = New Infragistics.Win.Misc.UltraButton
        Me.GridContenedores = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DETCONTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.BtnBorrarVeh = New Infragistics.Win.Misc.UltraButton
        Me.BtnAgregarVeh = New Infragistics.Win.Misc.UltraButton
        Me.GridVehiculos = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DETVEHICULOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.BtnBorrarInt = New Infragistics.Win.Misc.UltraButton
        Me.BtnAgregarInt = New Infragistics.Win.Misc.UltraButton
        Me.GridInterrupciones = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.TIEMPOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbFirmar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnActualizar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnBuscar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.dtpFecFinOp = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.LabelFecFinOp = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFecIniOp = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarManiobrista = New Infragistics.Win.Misc.UltraButton
        Me.btnBuscarMuelles = New Infragistics.Win.Misc.UltraButton
        Me.txtManiobrista = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtIdManiobrista = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.LabelTrafico = New Infragistics.Win.Misc.UltraLabel
        Me.LabelManiobrista = New Infragistics.Win.Misc.UltraLabel
        Me.CmbTrafico = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txtMuelle = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtIdMuelle = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.LabelMuelle = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarNaviera = New Infragistics.Win.Misc.UltraButton
        Me.txtNaviera = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.LabelNaviera = New Infragistics.Win.Misc.UltraLabel
        Me.txtIdNaviera = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtIdBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarViaje = New Infragistics.Win.Misc.UltraButton
        Me.txtBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.LabelViaje = New Infragistics.Win.Misc.UltraLabel
        Me.UltraStatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.GridCargaSuelta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DETGRALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSOperacionBuquesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_OperacionBuques, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.GridContenedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DETCONTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.GridVehiculos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DETVEHICULOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.GridInterrupciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIEMPOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.dtpFecFinOp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFecIniOp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManiobrista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdManiobrista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbTrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdMuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaviera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdNaviera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.BtnBorrarCgaGral)
        Me.UltraTabPageControl1.Controls.Add(Me.btnAgregarCgaGral)
        Me.UltraTabPageControl1.Controls.Add(Me.GridCargaSuelta)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(779, 230)
        '
        'BtnBorrarCgaGral
        '
        Me.BtnBorrarCgaGral.Location = New System.Drawing.Point(84, 4)
        Me.BtnBorrarCgaGral.Name = "BtnBorrarCgaGral"
        Me.BtnBorrarCgaGral.Size = New System.Drawing.Size(75, 23)
        Me.BtnBorrarCgaGral.TabIndex = 2
        Me.BtnBorrarCgaGral.Text = "Borrar"
        '
        'btnAgregarCgaGral
        '
        Me.btnAgregarCgaGral.Location = New System.Drawing.Point(3, 4)
        Me.btnAgregarCgaGral.Name = "btnAgregarCgaGral"
        Me.btnAgregarCgaGral.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregarCgaGral.TabIndex = 1
        Me.btnAgregarCgaGral.Text = "Agregar"
        '
        'GridCargaSuelta
        '
        Me.GridCargaSuelta.DataSource = Me.DETGRALBindingSource
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuelta.DisplayLayout.AddNewBox.Appearance = Appearance1
        Me.GridCargaSuelta.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuelta.DisplayLayout.AddNewBox.ButtonAppearance = Appearance2
        Me.GridCargaSuelta.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuelta.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance3.BackColor = System.Drawing.Color.White
        Me.GridCargaSuelta.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.Caption = "Viaje"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.Caption = "Cantidad"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Width = 65
        UltraGridColumn4.Header.VisiblePosition = 8
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.Caption = "Peso (Ton)"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 75
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.Caption = "Cant. Equipo"
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.Caption = "Producto"
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Width = 136
        UltraGridColumn10.Header.Caption = "Embalaje"
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.Width = 150
        UltraGridColumn11.Header.Caption = "Equipo"
        UltraGridColumn11.Header.VisiblePosition = 6
        UltraGridColumn11.Width = 154
        UltraGridColumn12.Header.Caption = "Via"
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Width = 82
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.GridCargaSuelta.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance4.FontData.Name = "Trebuchet MS"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Right"
        Me.GridCargaSuelta.DisplayLayout.CaptionAppearance = Appearance4
        Me.GridCargaSuelta.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridCargaSuelta.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridCargaSuelta.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridCargaSuelta.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridCargaSuelta.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridCargaSuelta.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridCargaSuelta.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridCargaSuelta.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Trebuchet MS"
        Appearance5.FontData.SizeInPoints = 10.0!
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance5.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance5.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuelta.DisplayLayout.GroupByBox.Appearance = Appearance5
        Me.GridCargaSuelta.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuelta.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCargaSuelta.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridCargaSuelta.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridCargaSuelta.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuelta.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuelta.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuelta.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuelta.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuelta.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.GridCargaSuelta.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance7.BorderColor = System.Drawing.Color.Transparent
        Appearance7.FontData.Name = "Verdana"
        Me.GridCargaSuelta.DisplayLayout.Override.CellAppearance = Appearance7
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance8.ImageBackground = CType(resources.GetObject("Appearance8.ImageBackground"), System.Drawing.Image)
        Appearance8.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance8.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuelta.DisplayLayout.Override.CellButtonAppearance = Appearance8
        Me.GridCargaSuelta.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridCargaSuelta.DisplayLayout.Override.FilterCellAppearance = Appearance9
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance10.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridCargaSuelta.DisplayLayout.Override.FilterClearButtonAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridCargaSuelta.DisplayLayout.Override.FilterRowPromptAppearance = Appearance11
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Trebuchet MS"
        Appearance12.FontData.SizeInPoints = 10.0!
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance12.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance12.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.OnBorders
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridCargaSuelta.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.GridCargaSuelta.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridCargaSuelta.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance13.BorderColor = System.Drawing.Color.Transparent
        Me.GridCargaSuelta.DisplayLayout.Override.RowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Me.GridCargaSuelta.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.BorderColor = System.Drawing.Color.Transparent
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.GridCargaSuelta.DisplayLayout.Override.SelectedCellAppearance = Appearance15
        Appearance16.BorderColor = System.Drawing.Color.Transparent
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance16.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance16.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance16.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuelta.DisplayLayout.Override.SelectedRowAppearance = Appearance16
        Appearance17.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance17
        Appearance18.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance18.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance18
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance19.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance19.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance19
        Appearance20.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance20.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance20
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance21
        Me.GridCargaSuelta.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridCargaSuelta.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridCargaSuelta.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridCargaSuelta.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridCargaSuelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridCargaSuelta.Location = New System.Drawing.Point(0, 33)
        Me.GridCargaSuelta.Name = "GridCargaSuelta"
        Me.GridCargaSuelta.Size = New System.Drawing.Size(779, 197)
        Me.GridCargaSuelta.TabIndex = 0
        Me.GridCargaSuelta.Text = "Grid Caption Area"
        Me.GridCargaSuelta.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DETGRALBindingSource
        '
        Me.DETGRALBindingSource.DataMember = "DETGRAL"
        Me.DETGRALBindingSource.DataSource = Me.DSOperacionBuquesBindingSource
        '
        'DSOperacionBuquesBindingSource
        '
        Me.DSOperacionBuquesBindingSource.DataSource = Me.DS_OperacionBuques
        Me.DSOperacionBuquesBindingSource.Position = 0
        '
        'DS_OperacionBuques
        '
        Me.DS_OperacionBuques.DataSetName = "DS_OperacionBuques"
        Me.DS_OperacionBuques.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.BtnBorrarCont)
        Me.UltraTabPageControl2.Controls.Add(Me.BtnAgregarCont)
        Me.UltraTabPageControl2.Controls.Add(Me.GridContenedores)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(779, 230)
        '
        'BtnBorrarCont
        '
        Me.BtnBorrarCont.Location = New System.Drawing.Point(84, 4)
        Me.BtnBorrarCont.Name = "BtnBorrarCont"
        Me.BtnBorrarCont.Size = New System.Drawing.Size(75, 23)
        Me.BtnBorrarCont.TabIndex = 2
        Me.BtnBorrarCont.Text = "Borrar"
        '
        'BtnAgregarCont
        '
        Me.BtnAgregarCont.Location = New System.Drawing.Point(3, 4)
        Me.BtnAgregarCont.Name = "BtnAgregarCont"
        Me.BtnAgregarCont.Size = New System.Drawing.Size(75, 23)
        Me.BtnAgregarCont.TabIndex = 1
        Me.BtnAgregarCont.Text = "Agregar"
        '
        'GridContenedores
        '
        Me.GridContenedores.DataSource = Me.DETCONTBindingSource
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedores.DisplayLayout.AddNewBox.Appearance = Appearance22
        Me.GridContenedores.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance23.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance23.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedores.DisplayLayout.AddNewBox.ButtonAppearance = Appearance23
        Me.GridContenedores.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedores.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance24.BackColor = System.Drawing.Color.White
        Me.GridContenedores.DisplayLayout.Appearance = Appearance24
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.Caption = "Cantidad"
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridColumn15.Width = 70
        UltraGridColumn16.Header.Caption = "Capacidad"
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn17.Header.Caption = "Estado"
        UltraGridColumn17.Header.VisiblePosition = 4
        UltraGridColumn18.Header.Caption = "Peso"
        UltraGridColumn18.Header.VisiblePosition = 3
        UltraGridColumn19.Header.VisiblePosition = 5
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.Caption = "Cant. Equipo"
        UltraGridColumn20.Header.VisiblePosition = 7
        UltraGridColumn21.Header.VisiblePosition = 8
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.Caption = "Equipo"
        UltraGridColumn22.Header.VisiblePosition = 6
        UltraGridColumn22.Width = 186
        UltraGridColumn23.Header.Caption = "Via"
        UltraGridColumn23.Header.VisiblePosition = 9
        UltraGridColumn24.Header.VisiblePosition = 10
        UltraGridColumn24.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        Me.GridContenedores.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance25.FontData.Name = "Trebuchet MS"
        Appearance25.FontData.SizeInPoints = 9.0!
        Appearance25.ForeColor = System.Drawing.Color.White
        Appearance25.TextHAlignAsString = "Right"
        Me.GridContenedores.DisplayLayout.CaptionAppearance = Appearance25
        Me.GridContenedores.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridContenedores.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridContenedores.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridContenedores.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridContenedores.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridContenedores.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridContenedores.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridContenedores.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Trebuchet MS"
        Appearance26.FontData.SizeInPoints = 10.0!
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance26.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedores.DisplayLayout.GroupByBox.Appearance = Appearance26
        Me.GridContenedores.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedores.DisplayLayout.MaxColScrollRegions = 1
        Me.GridContenedores.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridContenedores.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridContenedores.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedores.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedores.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedores.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedores.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedores.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Me.GridContenedores.DisplayLayout.Override.CardAreaAppearance = Appearance27
        Appearance28.BorderColor = System.Drawing.Color.Transparent
        Appearance28.FontData.Name = "Verdana"
        Me.GridContenedores.DisplayLayout.Override.CellAppearance = Appearance28
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance29.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance29.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedores.DisplayLayout.Override.CellButtonAppearance = Appearance29
        Me.GridContenedores.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridContenedores.DisplayLayout.Override.FilterCellAppearance = Appearance30
        Appearance31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance31.ImageBackground = CType(resources.GetObject("Appearance31.ImageBackground"), System.Drawing.Image)
        Appearance31.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridContenedores.DisplayLayout.Override.FilterClearButtonAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance32.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridContenedores.DisplayLayout.Override.FilterRowPromptAppearance = Appearance32
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance33.FontData.BoldAsString = "True"
        Appearance33.FontData.Name = "Trebuchet MS"
        Appearance33.FontData.SizeInPoints = 10.0!
        Appearance33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance33.ImageBackground = CType(resources.GetObject("Appearance33.ImageBackground"), System.Drawing.Image)
        Appearance33.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.OnBorders
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridContenedores.DisplayLayout.Override.HeaderAppearance = Appearance33
        Me.GridContenedores.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridContenedores.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BorderColor = System.Drawing.Color.Transparent
        Me.GridContenedores.DisplayLayout.Override.RowAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.White
        Me.GridContenedores.DisplayLayout.Override.RowSelectorAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Transparent
        Appearance36.ForeColor = System.Drawing.Color.Black
        Me.GridContenedores.DisplayLayout.Override.SelectedCellAppearance = Appearance36
        Appearance37.BorderColor = System.Drawing.Color.Transparent
        Appearance37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance37.ImageBackground = CType(resources.GetObject("Appearance37.ImageBackground"), System.Drawing.Image)
        Appearance37.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance37.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedores.DisplayLayout.Override.SelectedRowAppearance = Appearance37
        Appearance38.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance38.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.Appearance = Appearance38
        Appearance39.ImageBackground = CType(resources.GetObject("Appearance39.ImageBackground"), System.Drawing.Image)
        Appearance39.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook2.AppearanceHorizontal = Appearance39
        Appearance40.ImageBackground = CType(resources.GetObject("Appearance40.ImageBackground"), System.Drawing.Image)
        Appearance40.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance40.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.AppearanceVertical = Appearance40
        Appearance41.ImageBackground = CType(resources.GetObject("Appearance41.ImageBackground"), System.Drawing.Image)
        Appearance41.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook2.TrackAppearanceHorizontal = Appearance41
        Appearance42.ImageBackground = CType(resources.GetObject("Appearance42.ImageBackground"), System.Drawing.Image)
        Appearance42.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance42.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.TrackAppearanceVertical = Appearance42
        Me.GridContenedores.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.GridContenedores.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridContenedores.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridContenedores.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridContenedores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridContenedores.Location = New System.Drawing.Point(0, 33)
        Me.GridContenedores.Name = "GridContenedores"
        Me.GridContenedores.Size = New System.Drawing.Size(779, 197)
        Me.GridContenedores.TabIndex = 0
        Me.GridContenedores.Text = "Grid Caption Area"
        Me.GridContenedores.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DETCONTBindingSource
        '
        Me.DETCONTBindingSource.DataMember = "DETCONT"
        Me.DETCONTBindingSource.DataSource = Me.DSOperacionBuquesBindingSource
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.BtnBorrarVeh)
        Me.UltraTabPageControl3.Controls.Add(Me.BtnAgregarVeh)
        Me.UltraTabPageControl3.Controls.Add(Me.GridVehiculos)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(779, 230)
        '
        'BtnBorrarVeh
        '
        Me.BtnBorrarVeh.Location = New System.Drawing.Point(84, 4)
        Me.BtnBorrarVeh.Name = "BtnBorrarVeh"
        Me.BtnBorrarVeh.Size = New System.Drawing.Size(75, 23)
        Me.BtnBorrarVeh.TabIndex = 2
        Me.BtnBorrarVeh.Text = "Borrar"
        '
        'BtnAgregarVeh
        '
        Me.BtnAgregarVeh.Location = New System.Drawing.Point(3, 4)
        Me.BtnAgregarVeh.Name = "BtnAgregarVeh"
        Me.BtnAgregarVeh.Size = New System.Drawing.Size(75, 23)
        Me.BtnAgregarVeh.TabIndex = 1
        Me.BtnAgregarVeh.Text = "Agregar"
        '
        'GridVehiculos
        '
        Me.GridVehiculos.DataSource = Me.DETVEHICULOSBindingSource
        Appearance43.BackColor = System.Drawing.Color.White
        Appearance43.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridVehiculos.DisplayLayout.AddNewBox.Appearance = Appearance43
        Me.GridVehiculos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance44.ImageBackground = CType(resources.GetObject("Appearance44.ImageBackground"), System.Drawing.Image)
        Appearance44.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance44.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance44.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance44
        Me.GridVehiculos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridVehiculos.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance45.BackColor = System.Drawing.Color.White
        Me.GridVehiculos.DisplayLayout.Appearance = Appearance45
        UltraGridColumn25.Header.VisiblePosition = 0
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.Caption = "Cantidad"
        UltraGridColumn26.Header.VisiblePosition = 3
        UltraGridColumn27.Header.Caption = "Marca"
        UltraGridColumn27.Header.VisiblePosition = 4
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.Caption = "Modelo"
        UltraGridColumn28.Header.VisiblePosition = 5
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.Caption = "Peso"
        UltraGridColumn29.Header.VisiblePosition = 6
        UltraGridColumn30.Header.VisiblePosition = 7
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.Caption = "Cant. Equipo"
        UltraGridColumn31.Header.VisiblePosition = 9
        UltraGridColumn32.Header.Caption = "Via"
        UltraGridColumn32.Header.VisiblePosition = 10
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.Caption = "Equipo"
        UltraGridColumn33.Header.VisiblePosition = 8
        UltraGridColumn34.Header.Caption = "Via"
        UltraGridColumn34.Header.VisiblePosition = 11
        UltraGridColumn35.Header.Caption = "Marca"
        UltraGridColumn35.Header.VisiblePosition = 1
        UltraGridColumn36.Header.Caption = "Modelo"
        UltraGridColumn36.Header.VisiblePosition = 2
        UltraGridColumn37.Header.VisiblePosition = 12
        UltraGridColumn37.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37})
        Me.GridVehiculos.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance46.FontData.Name = "Trebuchet MS"
        Appearance46.FontData.SizeInPoints = 9.0!
        Appearance46.ForeColor = System.Drawing.Color.White
        Appearance46.TextHAlignAsString = "Right"
        Me.GridVehiculos.DisplayLayout.CaptionAppearance = Appearance46
        Me.GridVehiculos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridVehiculos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridVehiculos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridVehiculos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridVehiculos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridVehiculos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridVehiculos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridVehiculos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Trebuchet MS"
        Appearance47.FontData.SizeInPoints = 10.0!
        Appearance47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance47.ImageBackground = CType(resources.GetObject("Appearance47.ImageBackground"), System.Drawing.Image)
        Appearance47.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance47.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculos.DisplayLayout.GroupByBox.Appearance = Appearance47
        Me.GridVehiculos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridVehiculos.DisplayLayout.MaxColScrollRegions = 1
        Me.GridVehiculos.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridVehiculos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridVehiculos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridVehiculos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridVehiculos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridVehiculos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance48.BackColor = System.Drawing.Color.Transparent
        Me.GridVehiculos.DisplayLayout.Override.CardAreaAppearance = Appearance48
        Appearance49.BorderColor = System.Drawing.Color.Transparent
        Appearance49.FontData.Name = "Verdana"
        Me.GridVehiculos.DisplayLayout.Override.CellAppearance = Appearance49
        Appearance50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance50.ImageBackground = CType(resources.GetObject("Appearance50.ImageBackground"), System.Drawing.Image)
        Appearance50.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance50.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculos.DisplayLayout.Override.CellButtonAppearance = Appearance50
        Me.GridVehiculos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridVehiculos.DisplayLayout.Override.FilterCellAppearance = Appearance51
        Appearance52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance52.ImageBackground = CType(resources.GetObject("Appearance52.ImageBackground"), System.Drawing.Image)
        Appearance52.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridVehiculos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance52
        Appearance53.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance53.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridVehiculos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance53
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance54.FontData.BoldAsString = "True"
        Appearance54.FontData.Name = "Trebuchet MS"
        Appearance54.FontData.SizeInPoints = 10.0!
        Appearance54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance54.ImageBackground = CType(resources.GetObject("Appearance54.ImageBackground"), System.Drawing.Image)
        Appearance54.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.OnBorders
        Appearance54.TextHAlignAsString = "Left"
        Appearance54.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridVehiculos.DisplayLayout.Override.HeaderAppearance = Appearance54
        Me.GridVehiculos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridVehiculos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance55.BorderColor = System.Drawing.Color.Transparent
        Me.GridVehiculos.DisplayLayout.Override.RowAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.Color.White
        Me.GridVehiculos.DisplayLayout.Override.RowSelectorAppearance = Appearance56
        Appearance57.BorderColor = System.Drawing.Color.Transparent
        Appearance57.ForeColor = System.Drawing.Color.Black
        Me.GridVehiculos.DisplayLayout.Override.SelectedCellAppearance = Appearance57
        Appearance58.BorderColor = System.Drawing.Color.Transparent
        Appearance58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance58.ImageBackground = CType(resources.GetObject("Appearance58.ImageBackground"), System.Drawing.Image)
        Appearance58.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance58.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculos.DisplayLayout.Override.SelectedRowAppearance = Appearance58
        Appearance59.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance59.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.Appearance = Appearance59
        Appearance60.ImageBackground = CType(resources.GetObject("Appearance60.ImageBackground"), System.Drawing.Image)
        Appearance60.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook3.AppearanceHorizontal = Appearance60
        Appearance61.ImageBackground = CType(resources.GetObject("Appearance61.ImageBackground"), System.Drawing.Image)
        Appearance61.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance61.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.AppearanceVertical = Appearance61
        Appearance62.ImageBackground = CType(resources.GetObject("Appearance62.ImageBackground"), System.Drawing.Image)
        Appearance62.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook3.TrackAppearanceHorizontal = Appearance62
        Appearance63.ImageBackground = CType(resources.GetObject("Appearance63.ImageBackground"), System.Drawing.Image)
        Appearance63.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance63.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.TrackAppearanceVertical = Appearance63
        Me.GridVehiculos.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.GridVehiculos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridVehiculos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridVehiculos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridVehiculos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridVehiculos.Location = New System.Drawing.Point(0, 33)
        Me.GridVehiculos.Name = "GridVehiculos"
        Me.GridVehiculos.Size = New System.Drawing.Size(779, 197)
        Me.GridVehiculos.TabIndex = 0
        Me.GridVehiculos.Text = "Grid Caption Area"
        Me.GridVehiculos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DETVEHICULOSBindingSource
        '
        Me.DETVEHICULOSBindingSource.DataMember = "DETVEHICULOS"
        Me.DETVEHICULOSBindingSource.DataSource = Me.DSOperacionBuquesBindingSource
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.BtnBorrarInt)
        Me.UltraTabPageControl4.Controls.Add(Me.BtnAgregarInt)
        Me.UltraTabPageControl4.Controls.Add(Me.GridInterrupciones)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(779, 230)
        '
        'BtnBorrarInt
        '
        Me.BtnBorrarInt.Location = New System.Drawing.Point(84, 4)
        Me.BtnBorrarInt.Name = "BtnBorrarInt"
        Me.BtnBorrarInt.Size = New System.Drawing.Size(75, 23)
        Me.BtnBorrarInt.TabIndex = 2
        Me.BtnBorrarInt.Text = "Borrar"
        '
        'BtnAgregarInt
        '
        Me.BtnAgregarInt.Location = New System.Drawing.Point(3, 4)
        Me.BtnAgregarInt.Name = "BtnAgregarInt"
        Me.BtnAgregarInt.Size = New System.Drawing.Size(75, 23)
        Me.BtnAgregarInt.TabIndex = 1
        Me.BtnAgregarInt.Text = "Agregar"
        '
        'GridInterrupciones
        '
        Me.GridInterrupciones.DataSource = Me.TIEMPOBindingSource
        Appearance64.BackColor = System.Drawing.Color.White
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridInterrupciones.DisplayLayout.AddNewBox.Appearance = Appearance64
        Me.GridInterrupciones.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance65.ImageBackground = CType(resources.GetObject("Appearance65.ImageBackground"), System.Drawing.Image)
        Appearance65.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance65.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance65.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridInterrupciones.DisplayLayout.AddNewBox.ButtonAppearance = Appearance65
        Me.GridInterrupciones.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridInterrupciones.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance66.BackColor = System.Drawing.Color.White
        Me.GridInterrupciones.DisplayLayout.Appearance = Appearance66
        UltraGridColumn38.Header.VisiblePosition = 0
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.Caption = "Tiempo"
        UltraGridColumn39.Header.VisiblePosition = 3
        UltraGridColumn40.Header.VisiblePosition = 4
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.Header.Caption = "Suceso"
        UltraGridColumn41.Header.VisiblePosition = 5
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.Caption = "Demora"
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Width = 286
        UltraGridColumn43.Header.Caption = "Suceso"
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn43.Width = 315
        UltraGridColumn44.Header.VisiblePosition = 6
        UltraGridColumn44.Hidden = True
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44})
        Me.GridInterrupciones.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance67.FontData.Name = "Trebuchet MS"
        Appearance67.FontData.SizeInPoints = 9.0!
        Appearance67.ForeColor = System.Drawing.Color.White
        Appearance67.TextHAlignAsString = "Right"
        Me.GridInterrupciones.DisplayLayout.CaptionAppearance = Appearance67
        Me.GridInterrupciones.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridInterrupciones.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridInterrupciones.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridInterrupciones.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridInterrupciones.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridInterrupciones.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridInterrupciones.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridInterrupciones.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance68.FontData.BoldAsString = "True"
        Appearance68.FontData.Name = "Trebuchet MS"
        Appearance68.FontData.SizeInPoints = 10.0!
        Appearance68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance68.ImageBackground = CType(resources.GetObject("Appearance68.ImageBackground"), System.Drawing.Image)
        Appearance68.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance68.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridInterrupciones.DisplayLayout.GroupByBox.Appearance = Appearance68
        Me.GridInterrupciones.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridInterrupciones.DisplayLayout.MaxColScrollRegions = 1
        Me.GridInterrupciones.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridInterrupciones.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridInterrupciones.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridInterrupciones.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridInterrupciones.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridInterrupciones.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridInterrupciones.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridInterrupciones.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        Appearance69.BackColor = System.Drawing.Color.Transparent
        Me.GridInterrupciones.DisplayLayout.Override.CardAreaAppearance = Appearance69
        Appearance70.BorderColor = System.Drawing.Color.Transparent
        Appearance70.FontData.Name = "Verdana"
        Me.GridInterrupciones.DisplayLayout.Override.CellAppearance = Appearance70
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance71.ImageBackground = CType(resources.GetObject("Appearance71.ImageBackground"), System.Drawing.Image)
        Appearance71.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance71.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridInterrupciones.DisplayLayout.Override.CellButtonAppearance = Appearance71
        Me.GridInterrupciones.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridInterrupciones.DisplayLayout.Override.FilterCellAppearance = Appearance72
        Appearance73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance73.ImageBackground = CType(resources.GetObject("Appearance73.ImageBackground"), System.Drawing.Image)
        Appearance73.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridInterrupciones.DisplayLayout.Override.FilterClearButtonAppearance = Appearance73
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance74.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridInterrupciones.DisplayLayout.Override.FilterRowPromptAppearance = Appearance74
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance75.FontData.BoldAsString = "True"
        Appearance75.FontData.Name = "Trebuchet MS"
        Appearance75.FontData.SizeInPoints = 10.0!
        Appearance75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance75.ImageBackground = CType(resources.GetObject("Appearance75.ImageBackground"), System.Drawing.Image)
        Appearance75.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.OnBorders
        Appearance75.TextHAlignAsString = "Left"
        Appearance75.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridInterrupciones.DisplayLayout.Override.HeaderAppearance = Appearance75
        Me.GridInterrupciones.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridInterrupciones.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance76.BorderColor = System.Drawing.Color.Transparent
        Me.GridInterrupciones.DisplayLayout.Override.RowAppearance = Appearance76
        Appearance77.BackColor = System.Drawing.Color.White
        Me.GridInterrupciones.DisplayLayout.Override.RowSelectorAppearance = Appearance77
        Appearance78.BorderColor = System.Drawing.Color.Transparent
        Appearance78.ForeColor = System.Drawing.Color.Black
        Me.GridInterrupciones.DisplayLayout.Override.SelectedCellAppearance = Appearance78
        Appearance79.BorderColor = System.Drawing.Color.Transparent
        Appearance79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance79.ImageBackground = CType(resources.GetObject("Appearance79.ImageBackground"), System.Drawing.Image)
        Appearance79.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance79.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridInterrupciones.DisplayLayout.Override.SelectedRowAppearance = Appearance79
        Appearance80.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance80.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.Appearance = Appearance80
        Appearance81.ImageBackground = CType(resources.GetObject("Appearance81.ImageBackground"), System.Drawing.Image)
        Appearance81.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook4.AppearanceHorizontal = Appearance81
        Appearance82.ImageBackground = CType(resources.GetObject("Appearance82.ImageBackground"), System.Drawing.Image)
        Appearance82.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance82.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.AppearanceVertical = Appearance82
        Appearance83.ImageBackground = CType(resources.GetObject("Appearance83.ImageBackground"), System.Drawing.Image)
        Appearance83.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook4.TrackAppearanceHorizontal = Appearance83
        Appearance84.ImageBackground = CType(resources.GetObject("Appearance84.ImageBackground"), System.Drawing.Image)
        Appearance84.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance84.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.TrackAppearanceVertical = Appearance84
        Me.GridInterrupciones.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.GridInterrupciones.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridInterrupciones.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridInterrupciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridInterrupciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridInterrupciones.Location = New System.Drawing.Point(0, 33)
        Me.GridInterrupciones.Name = "GridInterrupciones"
        Me.GridInterrupciones.Size = New System.Drawing.Size(779, 197)
        Me.GridInterrupciones.TabIndex = 0
        Me.GridInterrupciones.Text = "Grid Caption Area"
        Me.GridInterrupciones.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'TIEMPOBindingSource
        '
        Me.TIEMPOBindingSource.DataMember = "TIEMPO"
        Me.TIEMPOBindingSource.DataSource = Me.DSOperacionBuquesBindingSource
        '
        'grpBarraDeBotones
        '
        Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance85
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RoundedSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbFirmar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnActualizar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnBuscar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIncidencias)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAprobar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(811, 44)
        Me.grpBarraDeBotones.TabIndex = 31
        '
        'tlbFirmar
        '
        Appearance86.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance86.ImageBackground = My.Resources.Resources.firma32
        Me.tlbFirmar.Appearance = Appearance86
        Me.tlbFirmar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbFirmar.Location = New System.Drawing.Point(339, 4)
        Me.tlbFirmar.Name = "tlbFirmar"
        Me.tlbFirmar.Size = New System.Drawing.Size(32, 34)
        Me.tlbFirmar.TabIndex = 36
        Me.tlbFirmar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbFirmar.Visible = False
        '
        'tlbarBtnActualizar
        '
        Appearance87.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance87.ImageBackground = My.Resources.Resources.actualizar32
        Appearance87.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnActualizar.Appearance = Appearance87
        Me.tlbarBtnActualizar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnActualizar.Location = New System.Drawing.Point(290, 4)
        Me.tlbarBtnActualizar.Name = "tlbarBtnActualizar"
        Me.tlbarBtnActualizar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnActualizar.TabIndex = 35
        Me.tlbarBtnActualizar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnActualizar.Visible = False
        '
        'tlbarBtnBuscar
        '
        Appearance88.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance88.ImageBackground = My.Resources.Resources.Buscar32
        Appearance88.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.tlbarBtnBuscar.Appearance = Appearance88
        Me.tlbarBtnBuscar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnBuscar.Location = New System.Drawing.Point(128, 4)
        Me.tlbarBtnBuscar.Name = "tlbarBtnBuscar"
        Me.tlbarBtnBuscar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnBuscar.TabIndex = 34
        Me.tlbarBtnBuscar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnBuscar.Visible = False
        '
        'tlbarBtnIncidencias
        '
        Appearance89.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance89.ImageBackground = My.Resources.Resources.lists32
        Appearance89.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance89
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(246, 5)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnIncidencias.Visible = False
        '
        'tlbarBtnRechazar
        '
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance90.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance90.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance90
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(207, 5)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(30, 32)
        Me.tlbarBtnRechazar.TabIndex = 31
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnRechazar.Visible = False
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance91.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance91.ImageBackground = My.Resources.Resources.Salir32
        Appearance91.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance91
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(775, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance92.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance92.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance92.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance92
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(84, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnImpresion.Visible = False
        '
        'tlbarBtnAprobar
        '
        Appearance93.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance93.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance93.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance93
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(168, 5)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnAprobar.Visible = False
        '
        'tlbarBtnNuevo
        '
        Appearance94.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance94.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance94.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance94.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance94.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance94
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnNuevo.TabIndex = 27
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance95.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance95.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance95.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance95
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(42, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.txtViaje)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTabControl1)
        Me.UltraGroupBox1.Controls.Add(Me.dtpFecFinOp)
        Me.UltraGroupBox1.Controls.Add(Me.LabelFecFinOp)
        Me.UltraGroupBox1.Controls.Add(Me.dtpFecIniOp)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarManiobrista)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarMuelles)
        Me.UltraGroupBox1.Controls.Add(Me.txtManiobrista)
        Me.UltraGroupBox1.Controls.Add(Me.txtIdManiobrista)
        Me.UltraGroupBox1.Controls.Add(Me.LabelTrafico)
        Me.UltraGroupBox1.Controls.Add(Me.LabelManiobrista)
        Me.UltraGroupBox1.Controls.Add(Me.CmbTrafico)
        Me.UltraGroupBox1.Controls.Add(Me.txtMuelle)
        Me.UltraGroupBox1.Controls.Add(Me.txtIdMuelle)
        Me.UltraGroupBox1.Controls.Add(Me.LabelMuelle)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarNaviera)
        Me.UltraGroupBox1.Controls.Add(Me.txtNaviera)
        Me.UltraGroupBox1.Controls.Add(Me.LabelNaviera)
        Me.UltraGroupBox1.Controls.Add(Me.txtIdNaviera)
        Me.UltraGroupBox1.Controls.Add(Me.txtIdBuque)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarViaje)
        Me.UltraGroupBox1.Controls.Add(Me.txtBuque)
        Me.UltraGroupBox1.Controls.Add(Me.LabelViaje)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(787, 413)
        Me.UltraGroupBox1.TabIndex = 32
        Me.UltraGroupBox1.Text = "Datos del Buque"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'txtViaje
        '
        Me.txtViaje.Location = New System.Drawing.Point(79, 24)
        Me.txtViaje.MaskInput = "nnnnnn"
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.Size = New System.Drawing.Size(61, 21)
        Me.txtViaje.TabIndex = 44
        '
        'UltraLabel2
        '
        Appearance96.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel2.Appearance = Appearance96
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.UltraLabel2.Location = New System.Drawing.Point(7, 130)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(114, 14)
        Me.UltraLabel2.TabIndex = 43
        Me.UltraLabel2.Text = "Periodo de Operación"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(3, 157)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Appearance97.BackColor = System.Drawing.Color.Beige
        Me.UltraTabControl1.SelectedTabAppearance = Appearance97
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(781, 253)
        Me.UltraTabControl1.TabIndex = 42
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Carga General"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Contenedores"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Vehiculos"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Interrupciones"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(779, 230)
        '
        'dtpFecFinOp
        '
        Appearance98.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFecFinOp.Appearance = Appearance98
        Me.dtpFecFinOp.DateTime = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.dtpFecFinOp.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFecFinOp.Location = New System.Drawing.Point(341, 126)
        Me.dtpFecFinOp.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFecFinOp.Name = "dtpFecFinOp"
        Me.dtpFecFinOp.Size = New System.Drawing.Size(114, 21)
        Me.dtpFecFinOp.TabIndex = 41
        Me.dtpFecFinOp.Tag = "REQUERIDO"
        Me.dtpFecFinOp.Value = Nothing
        '
        'LabelFecFinOp
        '
        Appearance99.BackColor = System.Drawing.Color.Transparent
        Me.LabelFecFinOp.Appearance = Appearance99
        Me.LabelFecFinOp.AutoSize = True
        Me.LabelFecFinOp.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.LabelFecFinOp.Location = New System.Drawing.Point(295, 130)
        Me.LabelFecFinOp.Name = "LabelFecFinOp"
        Me.LabelFecFinOp.Size = New System.Drawing.Size(46, 14)
        Me.LabelFecFinOp.TabIndex = 40
        Me.LabelFecFinOp.Text = "Termino"
        '
        'dtpFecIniOp
        '
        Appearance100.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFecIniOp.Appearance = Appearance100
        Me.dtpFecIniOp.DateTime = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.dtpFecIniOp.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFecIniOp.Location = New System.Drawing.Point(171, 126)
        Me.dtpFecIniOp.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFecIniOp.Name = "dtpFecIniOp"
        Me.dtpFecIniOp.Size = New System.Drawing.Size(114, 21)
        Me.dtpFecIniOp.TabIndex = 39
        Me.dtpFecIniOp.Tag = "REQUERIDO"
        Me.dtpFecIniOp.Value = Nothing
        '
        'UltraLabel1
        '
        Appearance101.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel1.Appearance = Appearance101
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.UltraLabel1.Location = New System.Drawing.Point(137, 130)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(31, 14)
        Me.UltraLabel1.TabIndex = 38
        Me.UltraLabel1.Text = "Inicio"
        '
        'btnBuscarManiobrista
        '
        Appearance102.BackColor = System.Drawing.Color.Transparent
        Appearance102.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarManiobrista.Appearance = Appearance102
        Me.btnBuscarManiobrista.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.btnBuscarManiobrista.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarManiobrista.Location = New System.Drawing.Point(303, 95)
        Me.btnBuscarManiobrista.Name = "btnBuscarManiobrista"
        Me.btnBuscarManiobrista.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarManiobrista.TabIndex = 37
        '
        'btnBuscarMuelles
        '
        Appearance103.BackColor = System.Drawing.Color.Transparent
        Appearance103.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarMuelles.Appearance = Appearance103
        Me.btnBuscarMuelles.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.btnBuscarMuelles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarMuelles.Location = New System.Drawing.Point(303, 69)
        Me.btnBuscarMuelles.Name = "btnBuscarMuelles"
        Me.btnBuscarMuelles.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarMuelles.TabIndex = 14
        '
        'txtManiobrista
        '
        Appearance104.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtManiobrista.Appearance = Appearance104
        Me.txtManiobrista.Enabled = False
        Me.txtManiobrista.Location = New System.Drawing.Point(79, 97)
        Me.txtManiobrista.Name = "txtManiobrista"
        Me.txtManiobrista.Size = New System.Drawing.Size(219, 21)
        Me.txtManiobrista.TabIndex = 36
        Me.txtManiobrista.Text = " "
        '
        'txtIdManiobrista
        '
        Me.txtIdManiobrista.Location = New System.Drawing.Point(65, 97)
        Me.txtIdManiobrista.Name = "txtIdManiobrista"
        Me.txtIdManiobrista.Size = New System.Drawing.Size(10, 21)
        Me.txtIdManiobrista.TabIndex = 35
        Me.txtIdManiobrista.Text = " "
        Me.txtIdManiobrista.Visible = False
        '
        'LabelTrafico
        '
        Appearance105.BackColor = System.Drawing.Color.Transparent
        Me.LabelTrafico.Appearance = Appearance105
        Me.LabelTrafico.AutoSize = True
        Me.LabelTrafico.Location = New System.Drawing.Point(6, 51)
        Me.LabelTrafico.Name = "LabelTrafico"
        Me.LabelTrafico.Size = New System.Drawing.Size(39, 14)
        Me.LabelTrafico.TabIndex = 13
        Me.LabelTrafico.Text = "Tráfico"
        '
        'LabelManiobrista
        '
        Appearance106.BackColor = System.Drawing.Color.Transparent
        Me.LabelManiobrista.Appearance = Appearance106
        Me.LabelManiobrista.AutoSize = True
        Me.LabelManiobrista.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.LabelManiobrista.Location = New System.Drawing.Point(6, 99)
        Me.LabelManiobrista.Name = "LabelManiobrista"
        Me.LabelManiobrista.Size = New System.Drawing.Size(63, 14)
        Me.LabelManiobrista.TabIndex = 34
        Me.LabelManiobrista.Text = "Maniobrista"
        '
        'CmbTrafico
        '
        Me.CmbTrafico.AutoComplete = True
        ValueListItem1.DataValue = "I"
        ValueListItem1.DisplayText = "Importación"
        ValueListItem2.DataValue = "E"
        ValueListItem2.DisplayText = "Exportación"
        ValueListItem3.DataValue = "TI"
        ValueListItem3.DisplayText = "Transbordo Importación"
        ValueListItem4.DataValue = "TE"
        ValueListItem4.DisplayText = "Transbordo Exportación"
        Me.CmbTrafico.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.CmbTrafico.LimitToList = True
        Me.CmbTrafico.Location = New System.Drawing.Point(79, 47)
        Me.CmbTrafico.Name = "CmbTrafico"
        Me.CmbTrafico.Size = New System.Drawing.Size(132, 21)
        Me.CmbTrafico.TabIndex = 12
        Me.CmbTrafico.ValueMember = "I"
        '
        'txtMuelle
        '
        Appearance107.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtMuelle.Appearance = Appearance107
        Me.txtMuelle.Enabled = False
        Me.txtMuelle.Location = New System.Drawing.Point(79, 71)
        Me.txtMuelle.Name = "txtMuelle"
        Me.txtMuelle.Size = New System.Drawing.Size(219, 21)
        Me.txtMuelle.TabIndex = 11
        Me.txtMuelle.Text = " "
        '
        'txtIdMuelle
        '
        Me.txtIdMuelle.Location = New System.Drawing.Point(65, 71)
        Me.txtIdMuelle.Name = "txtIdMuelle"
        Me.txtIdMuelle.Size = New System.Drawing.Size(10, 21)
        Me.txtIdMuelle.TabIndex = 10
        Me.txtIdMuelle.Text = " "
        Me.txtIdMuelle.Visible = False
        '
        'LabelMuelle
        '
        Appearance108.BackColor = System.Drawing.Color.Transparent
        Me.LabelMuelle.Appearance = Appearance108
        Me.LabelMuelle.AutoSize = True
        Me.LabelMuelle.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.LabelMuelle.Location = New System.Drawing.Point(6, 75)
        Me.LabelMuelle.Name = "LabelMuelle"
        Me.LabelMuelle.Size = New System.Drawing.Size(38, 14)
        Me.LabelMuelle.TabIndex = 9
        Me.LabelMuelle.Text = "Muelle"
        '
        'btnBuscarNaviera
        '
        Appearance109.BackColor = System.Drawing.Color.Transparent
        Appearance109.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarNaviera.Appearance = Appearance109
        Me.btnBuscarNaviera.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.btnBuscarNaviera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarNaviera.Location = New System.Drawing.Point(632, 21)
        Me.btnBuscarNaviera.Name = "btnBuscarNaviera"
        Me.btnBuscarNaviera.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarNaviera.TabIndex = 8
        '
        'txtNaviera
        '
        Appearance110.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNaviera.Appearance = Appearance110
        Me.txtNaviera.Enabled = False
        Me.txtNaviera.Location = New System.Drawing.Point(422, 25)
        Me.txtNaviera.Name = "txtNaviera"
        Me.txtNaviera.Size = New System.Drawing.Size(192, 21)
        Me.txtNaviera.TabIndex = 7
        '
        'LabelNaviera
        '
        Appearance111.BackColor = System.Drawing.Color.Transparent
        Me.LabelNaviera.Appearance = Appearance111
        Me.LabelNaviera.AutoSize = True
        Me.LabelNaviera.Location = New System.Drawing.Point(377, 27)
        Me.LabelNaviera.Name = "LabelNaviera"
        Me.LabelNaviera.Size = New System.Drawing.Size(43, 14)
        Me.LabelNaviera.TabIndex = 6
        Me.LabelNaviera.Text = "Naviera"
        '
        'txtIdNaviera
        '
        Me.txtIdNaviera.Location = New System.Drawing.Point(619, 24)
        Me.txtIdNaviera.Name = "txtIdNaviera"
        Me.txtIdNaviera.Size = New System.Drawing.Size(12, 21)
        Me.txtIdNaviera.TabIndex = 5
        Me.txtIdNaviera.Visible = False
        '
        'txtIdBuque
        '
        Me.txtIdBuque.Location = New System.Drawing.Point(666, 23)
        Me.txtIdBuque.Name = "txtIdBuque"
        Me.txtIdBuque.Size = New System.Drawing.Size(25, 21)
        Me.txtIdBuque.TabIndex = 4
        Me.txtIdBuque.Text = "UltraTextEditor1"
        Me.txtIdBuque.Visible = False
        '
        'btnBuscarViaje
        '
        Appearance112.BackColor = System.Drawing.Color.Transparent
        Appearance112.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarViaje.Appearance = Appearance112
        Me.btnBuscarViaje.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaSecondaryWindowsButton
        Me.btnBuscarViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarViaje.Location = New System.Drawing.Point(332, 21)
        Me.btnBuscarViaje.Name = "btnBuscarViaje"
        Me.btnBuscarViaje.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarViaje.TabIndex = 3
        '
        'txtBuque
        '
        Appearance113.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtBuque.Appearance = Appearance113
        Me.txtBuque.Enabled = False
        Me.txtBuque.Location = New System.Drawing.Point(146, 24)
        Me.txtBuque.Name = "txtBuque"
        Me.txtBuque.Size = New System.Drawing.Size(185, 21)
        Me.txtBuque.TabIndex = 2
        Me.txtBuque.Text = " "
        '
        'LabelViaje
        '
        Appearance114.BackColor = System.Drawing.Color.Transparent
        Me.LabelViaje.Appearance = Appearance114
        Me.LabelViaje.AutoSize = True
        Me.LabelViaje.Location = New System.Drawing.Point(6, 28)
        Me.LabelViaje.Name = "LabelViaje"
        Me.LabelViaje.Size = New System.Drawing.Size(29, 14)
        Me.LabelViaje.TabIndex = 1
        Me.LabelViaje.Text = "Viaje"
        '
        'UltraStatusBar1
        '
        Me.UltraStatusBar1.Location = New System.Drawing.Point(0, 482)
        Me.UltraStatusBar1.Name = "UltraStatusBar1"
        Me.UltraStatusBar1.Size = New System.Drawing.Size(811, 25)
        Me.UltraStatusBar1.TabIndex = 33
        Me.UltraStatusBar1.Text = "UltraStatusBar1"
        Me.UltraStatusBar1.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'BuquesOperacionBuques
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(811, 507)
        Me.Controls.Add(Me.UltraStatusBar1)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(819, 541)
        Me.MinimizeBox = False
        Me.Name = "BuquesOperacionBuques"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datos Estadisticos"
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.GridCargaSuelta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DETGRALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSOperacionBuquesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_OperacionBuques, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.GridContenedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DETCONTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.GridVehiculos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DETVEHICULOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        CType(Me.GridInterrupciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIEMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.dtpFecFinOp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFecIniOp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManiobrista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdManiobrista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbTrafico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdMuelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaviera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdNaviera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
