Partial Class documentoSolMultipleMercancias
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLECARGA", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NidPadre")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embalaje")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescEmbalaje")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marcas")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescMercancia")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imo")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Voluminoso")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Un")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FolioDeposito")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOS_CONTENEDOR", -1)
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPOCONT")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCTIPOCONT")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPOCONTM3")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCTIPOCONTM3")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TARA")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CAPACIDAD")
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
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IMO", -1)
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESC_IMO")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESPECIFICACIONES")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO_A_IMODIVISION")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IMO_A_IMODIVISION", 0)
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESPECIFICACIONES")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CHECKBOX")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EMBALAJES", -1)
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMBALAJE")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESC_EMBALAJE")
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
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.utabVehiculos = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.gridMercancias = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.SOLMULTIPLECARGABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_AuxDoctoSolicitudMultiple = New VALMELIX.DS_AuxDoctoSolicitudMultiple
        Me.utabFiles = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblAyudaLayoutV = New System.Windows.Forms.LinkLabel
        Me.lblAyudaLayoutC = New System.Windows.Forms.LinkLabel
        Me.btnCargarInformacion = New Infragistics.Win.Misc.UltraButton
        Me.pbarProgreso = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.btnLocalizarArchivo = New Infragistics.Win.Misc.UltraButton
        Me.txtArchivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEtiquetaDeArchivo = New Infragistics.Win.Misc.UltraLabel
        Me.grpCuerpoContenedor = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblCapacidad = New System.Windows.Forms.Label
        Me.txtPesoCont = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblPesoCont = New System.Windows.Forms.Label
        Me.lblTipoM3 = New System.Windows.Forms.Label
        Me.cmbTipoM3 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.TIPOSCONTENEDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos
        Me.lblEstado = New System.Windows.Forms.Label
        Me.cmbEstado = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblTrafico = New System.Windows.Forms.Label
        Me.cmbTrafico = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txtTara = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblTara = New System.Windows.Forms.Label
        Me.lblSello = New System.Windows.Forms.Label
        Me.txtSello = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNumCont = New System.Windows.Forms.Label
        Me.txtNumCont = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtCapacidad = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.grpCuerpoVehiculos = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblModelo = New System.Windows.Forms.Label
        Me.txtModelo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtPeso = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblPeso = New System.Windows.Forms.Label
        Me.lblMarca = New System.Windows.Forms.Label
        Me.txtMarca = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblVin = New System.Windows.Forms.Label
        Me.txtVin = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpCuerpoCarga = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblPatente = New System.Windows.Forms.Label
        Me.txtPatente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarFolio = New Infragistics.Win.Misc.UltraButton
        Me.lblFolioDeposito = New System.Windows.Forms.Label
        Me.txtFolioDeposito = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmbCS_Imo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.IMOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblEmbalaje = New System.Windows.Forms.Label
        Me.cmbEmbalaje = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.EMBALAJESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtDescripcionDeLaMercancia = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDescripMercancia = New System.Windows.Forms.Label
        Me.lblCS_Peso = New System.Windows.Forms.Label
        Me.lblCS_UN = New System.Windows.Forms.Label
        Me.txtCS_Un = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtCS_Peso = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblCS_Cantidad = New System.Windows.Forms.Label
        Me.txtCS_Cantidad = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblCS_Imo = New System.Windows.Forms.Label
        Me.lblCS_Voluminoso = New System.Windows.Forms.Label
        Me.cmbCS_Voluminoso = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblCS_MarcasYNumeros = New System.Windows.Forms.Label
        Me.txtCS_Marca = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.statBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.grpCuerpo2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.cmbRecintoOrigen = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmbRecintoDestino = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.odlgTextFile = New System.Windows.Forms.OpenFileDialog
        Me.grpCuerpoMovimientosAlmacen = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPesoAlm = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCantidadAlm = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtArea = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarArea = New Infragistics.Win.Misc.UltraButton
        Me.lblArea = New System.Windows.Forms.Label
        Me.lblNombreArea = New System.Windows.Forms.Label
        Me.txtAlmacen = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarAlmacen = New Infragistics.Win.Misc.UltraButton
        Me.lblAlmacen = New System.Windows.Forms.Label
        Me.lblNombreAlmacen = New System.Windows.Forms.Label
        Me.txtMuelle = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarMuelle = New Infragistics.Win.Misc.UltraButton
        Me.lblMuelle = New System.Windows.Forms.Label
        Me.lblNombreMuelle = New System.Windows.Forms.Label
        Me.btnBuscarManiobrista = New Infragistics.Win.Misc.UltraButton
        Me.lblManiobrista = New System.Windows.Forms.Label
        Me.lblNombreManiobrista = New System.Windows.Forms.Label
        Me.txtManiobrista = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnAgregar = New Infragistics.Win.Misc.UltraButton
        Me.btnEliminar = New Infragistics.Win.Misc.UltraButton
        Me.tooTipGeneral = New System.Windows.Forms.ToolTip(Me.components)
        Me.errorProviderCarga = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.odlgSaveTextFile = New System.Windows.Forms.SaveFileDialog
        Me.DS_doctoSolicitudMultiple = New VALMELIX.DS_doctoSolicitudMultiple
        Me.RECTIFICACIONESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SOLMULTIPLEALMACENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SOLMULTIPLEVEHICULOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SOLMULTIPLECONTENEDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnEliminarTodos = New Infragistics.Win.Misc.UltraButton
        Me.utabVehiculos.SuspendLayout()
        CType(Me.gridMercancias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLECARGABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AuxDoctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabFiles.SuspendLayout()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoContenedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoContenedor.SuspendLayout()
        CType(Me.txtPesoCont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOSCONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSello, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumCont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCapacidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.grpCuerpoVehiculos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoVehiculos.SuspendLayout()
        CType(Me.txtModelo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoCarga.SuspendLayout()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolioDeposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCS_Imo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEmbalaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMBALAJESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcionDeLaMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_Un, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_Peso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_Cantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCS_Voluminoso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_Marca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo2.SuspendLayout()
        CType(Me.cmbRecintoOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecintoDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoMovimientosAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoMovimientosAlmacen.SuspendLayout()
        CType(Me.txtPesoAlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadAlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManiobrista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errorProviderCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_doctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECTIFICACIONESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLEALMACENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLEVEHICULOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLECONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'utabVehiculos
        '
        Me.utabVehiculos.Controls.Add(Me.gridMercancias)
        Me.utabVehiculos.Location = New System.Drawing.Point(1, 22)
        Me.utabVehiculos.Name = "utabVehiculos"
        Me.utabVehiculos.Size = New System.Drawing.Size(998, 173)
        '
        'gridMercancias
        '
        Me.gridMercancias.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridMercancias.DataSource = Me.SOLMULTIPLECARGABindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridMercancias.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn11.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn23.Header.VisiblePosition = 6
        UltraGridColumn24.Header.VisiblePosition = 7
        UltraGridColumn25.Header.VisiblePosition = 8
        UltraGridColumn26.Header.VisiblePosition = 9
        UltraGridColumn27.Header.VisiblePosition = 10
        UltraGridColumn28.Header.VisiblePosition = 11
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn11, UltraGridColumn18, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28})
        Me.gridMercancias.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridMercancias.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridMercancias.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercancias.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercancias.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.gridMercancias.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercancias.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.gridMercancias.DisplayLayout.MaxColScrollRegions = 1
        Me.gridMercancias.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridMercancias.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridMercancias.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.gridMercancias.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridMercancias.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.gridMercancias.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridMercancias.DisplayLayout.Override.CellAppearance = Appearance8
        Me.gridMercancias.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridMercancias.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercancias.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.gridMercancias.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.gridMercancias.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridMercancias.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.gridMercancias.DisplayLayout.Override.RowAppearance = Appearance11
        Me.gridMercancias.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridMercancias.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.gridMercancias.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridMercancias.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridMercancias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridMercancias.Location = New System.Drawing.Point(3, 14)
        Me.gridMercancias.Name = "gridMercancias"
        Me.gridMercancias.Size = New System.Drawing.Size(992, 146)
        Me.gridMercancias.TabIndex = 35
        Me.gridMercancias.Text = "Datos de la Operación"
        '
        'SOLMULTIPLECARGABindingSource
        '
        Me.SOLMULTIPLECARGABindingSource.DataMember = "SOLMULTIPLECARGA"
        Me.SOLMULTIPLECARGABindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'DS_AuxDoctoSolicitudMultiple
        '
        Me.DS_AuxDoctoSolicitudMultiple.DataSetName = "DS_AuxDoctoSolicitudMultiple"
        Me.DS_AuxDoctoSolicitudMultiple.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'utabFiles
        '
        Me.utabFiles.Controls.Add(Me.lblAyudaLayoutV)
        Me.utabFiles.Controls.Add(Me.lblAyudaLayoutC)
        Me.utabFiles.Controls.Add(Me.btnCargarInformacion)
        Me.utabFiles.Controls.Add(Me.pbarProgreso)
        Me.utabFiles.Controls.Add(Me.btnLocalizarArchivo)
        Me.utabFiles.Controls.Add(Me.txtArchivo)
        Me.utabFiles.Controls.Add(Me.lblEtiquetaDeArchivo)
        Me.utabFiles.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabFiles.Name = "utabFiles"
        Me.utabFiles.Size = New System.Drawing.Size(998, 173)
        '
        'lblAyudaLayoutV
        '
        Me.lblAyudaLayoutV.BackColor = System.Drawing.Color.Transparent
        Me.lblAyudaLayoutV.Location = New System.Drawing.Point(12, 118)
        Me.lblAyudaLayoutV.Name = "lblAyudaLayoutV"
        Me.lblAyudaLayoutV.Size = New System.Drawing.Size(355, 13)
        Me.lblAyudaLayoutV.TabIndex = 24
        Me.lblAyudaLayoutV.TabStop = True
        Me.lblAyudaLayoutV.Text = "De Click para obtener estructura de archivo de datos con vehiculos"
        '
        'lblAyudaLayoutC
        '
        Me.lblAyudaLayoutC.BackColor = System.Drawing.Color.Transparent
        Me.lblAyudaLayoutC.Location = New System.Drawing.Point(11, 95)
        Me.lblAyudaLayoutC.Name = "lblAyudaLayoutC"
        Me.lblAyudaLayoutC.Size = New System.Drawing.Size(355, 13)
        Me.lblAyudaLayoutC.TabIndex = 23
        Me.lblAyudaLayoutC.TabStop = True
        Me.lblAyudaLayoutC.Text = "De Click para obtener estructura de archivo de datos con contenedores"
        '
        'btnCargarInformacion
        '
        Me.btnCargarInformacion.Location = New System.Drawing.Point(252, 70)
        Me.btnCargarInformacion.Name = "btnCargarInformacion"
        Me.btnCargarInformacion.Size = New System.Drawing.Size(70, 22)
        Me.btnCargarInformacion.TabIndex = 22
        Me.btnCargarInformacion.Text = "Cargar"
        '
        'pbarProgreso
        '
        Me.pbarProgreso.Location = New System.Drawing.Point(14, 70)
        Me.pbarProgreso.Maximum = 16
        Me.pbarProgreso.Name = "pbarProgreso"
        Me.pbarProgreso.Size = New System.Drawing.Size(232, 10)
        Me.pbarProgreso.Step = 1
        Me.pbarProgreso.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.pbarProgreso.TabIndex = 21
        Me.pbarProgreso.Text = "[Formatted]"
        '
        'btnLocalizarArchivo
        '
        Me.btnLocalizarArchivo.Location = New System.Drawing.Point(252, 42)
        Me.btnLocalizarArchivo.Name = "btnLocalizarArchivo"
        Me.btnLocalizarArchivo.Size = New System.Drawing.Size(70, 22)
        Me.btnLocalizarArchivo.TabIndex = 13
        Me.btnLocalizarArchivo.Text = "Buscar"
        '
        'txtArchivo
        '
        Me.txtArchivo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtArchivo.Location = New System.Drawing.Point(15, 43)
        Me.txtArchivo.Name = "txtArchivo"
        Me.txtArchivo.Size = New System.Drawing.Size(231, 21)
        Me.txtArchivo.TabIndex = 12
        Me.txtArchivo.Text = "Archivo"
        '
        'lblEtiquetaDeArchivo
        '
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblEtiquetaDeArchivo.Appearance = Appearance13
        Me.lblEtiquetaDeArchivo.Location = New System.Drawing.Point(14, 25)
        Me.lblEtiquetaDeArchivo.Name = "lblEtiquetaDeArchivo"
        Me.lblEtiquetaDeArchivo.Size = New System.Drawing.Size(308, 12)
        Me.lblEtiquetaDeArchivo.TabIndex = 11
        Me.lblEtiquetaDeArchivo.Text = "Lectura de Datos"
        '
        'grpCuerpoContenedor
        '
        Me.grpCuerpoContenedor.Controls.Add(Me.lblCapacidad)
        Me.grpCuerpoContenedor.Controls.Add(Me.txtPesoCont)
        Me.grpCuerpoContenedor.Controls.Add(Me.lblPesoCont)
        Me.grpCuerpoContenedor.Controls.Add(Me.lblTipoM3)
        Me.grpCuerpoContenedor.Controls.Add(Me.cmbTipoM3)
        Me.grpCuerpoContenedor.Controls.Add(Me.lblEstado)
        Me.grpCuerpoContenedor.Controls.Add(Me.cmbEstado)
        Me.grpCuerpoContenedor.Controls.Add(Me.lblTrafico)
        Me.grpCuerpoContenedor.Controls.Add(Me.cmbTrafico)
        Me.grpCuerpoContenedor.Controls.Add(Me.txtTara)
        Me.grpCuerpoContenedor.Controls.Add(Me.lblTara)
        Me.grpCuerpoContenedor.Controls.Add(Me.lblSello)
        Me.grpCuerpoContenedor.Controls.Add(Me.txtSello)
        Me.grpCuerpoContenedor.Controls.Add(Me.lblNumCont)
        Me.grpCuerpoContenedor.Controls.Add(Me.txtNumCont)
        Me.grpCuerpoContenedor.Controls.Add(Me.txtCapacidad)
        Me.grpCuerpoContenedor.Location = New System.Drawing.Point(6, 473)
        Me.grpCuerpoContenedor.Name = "grpCuerpoContenedor"
        Me.grpCuerpoContenedor.Size = New System.Drawing.Size(410, 199)
        Me.grpCuerpoContenedor.TabIndex = 2
        Me.grpCuerpoContenedor.Text = "Contenedores"
        Me.grpCuerpoContenedor.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'lblCapacidad
        '
        Me.lblCapacidad.BackColor = System.Drawing.Color.Transparent
        Me.lblCapacidad.Location = New System.Drawing.Point(236, 124)
        Me.lblCapacidad.Name = "lblCapacidad"
        Me.lblCapacidad.Size = New System.Drawing.Size(68, 15)
        Me.lblCapacidad.TabIndex = 91
        Me.lblCapacidad.Text = "Capacidad"
        '
        'txtPesoCont
        '
        Me.txtPesoCont.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPesoCont.Location = New System.Drawing.Point(120, 146)
        Me.txtPesoCont.MaskInput = "nnnnnnnnn.nn"
        Me.txtPesoCont.Name = "txtPesoCont"
        Me.txtPesoCont.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPesoCont.Size = New System.Drawing.Size(81, 21)
        Me.txtPesoCont.TabIndex = 6
        '
        'lblPesoCont
        '
        Me.lblPesoCont.BackColor = System.Drawing.Color.Transparent
        Me.lblPesoCont.Location = New System.Drawing.Point(26, 151)
        Me.lblPesoCont.Name = "lblPesoCont"
        Me.lblPesoCont.Size = New System.Drawing.Size(83, 15)
        Me.lblPesoCont.TabIndex = 90
        Me.lblPesoCont.Text = "Peso (Kgs)"
        '
        'lblTipoM3
        '
        Me.lblTipoM3.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoM3.Location = New System.Drawing.Point(26, 100)
        Me.lblTipoM3.Name = "lblTipoM3"
        Me.lblTipoM3.Size = New System.Drawing.Size(83, 15)
        Me.lblTipoM3.TabIndex = 88
        Me.lblTipoM3.Text = "Tipo M3"
        '
        'cmbTipoM3
        '
        Me.cmbTipoM3.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTipoM3.DataSource = Me.TIPOSCONTENEDORBindingSource
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbTipoM3.DisplayLayout.Appearance = Appearance14
        UltraGridColumn29.Header.VisiblePosition = 0
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 1
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 2
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 3
        UltraGridColumn32.Width = 180
        UltraGridColumn33.Header.VisiblePosition = 4
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 5
        UltraGridColumn34.Width = 15
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34})
        Me.cmbTipoM3.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.cmbTipoM3.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbTipoM3.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipoM3.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipoM3.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.cmbTipoM3.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipoM3.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.cmbTipoM3.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbTipoM3.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbTipoM3.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbTipoM3.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.cmbTipoM3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTipoM3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTipoM3.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbTipoM3.DisplayLayout.Override.CellAppearance = Appearance21
        Me.cmbTipoM3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbTipoM3.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipoM3.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        Appearance23.TextHAlignAsString = "Left"
        Me.cmbTipoM3.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.cmbTipoM3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTipoM3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.cmbTipoM3.DisplayLayout.Override.RowAppearance = Appearance24
        Me.cmbTipoM3.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbTipoM3.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.cmbTipoM3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTipoM3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTipoM3.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbTipoM3.DisplayMember = "DESCTIPOCONTM3"
        Me.cmbTipoM3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoM3.Location = New System.Drawing.Point(120, 95)
        Me.cmbTipoM3.MaxLength = 2
        Me.cmbTipoM3.Name = "cmbTipoM3"
        Me.cmbTipoM3.Size = New System.Drawing.Size(246, 20)
        Me.cmbTipoM3.TabIndex = 3
        Me.cmbTipoM3.ValueMember = "TIPOCONT"
        '
        'TIPOSCONTENEDORBindingSource
        '
        Me.TIPOSCONTENEDORBindingSource.DataMember = "TIPOS_CONTENEDOR"
        Me.TIPOSCONTENEDORBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblEstado
        '
        Me.lblEstado.BackColor = System.Drawing.Color.Transparent
        Me.lblEstado.Location = New System.Drawing.Point(236, 150)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(47, 15)
        Me.lblEstado.TabIndex = 86
        Me.lblEstado.Text = "Estado"
        '
        'cmbEstado
        '
        Me.cmbEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem3.DataValue = "L"
        ValueListItem3.DisplayText = "Lleno"
        ValueListItem4.DataValue = "V"
        ValueListItem4.DisplayText = "Vacío"
        Me.cmbEstado.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.cmbEstado.Location = New System.Drawing.Point(310, 146)
        Me.cmbEstado.MaxLength = 1
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Size = New System.Drawing.Size(56, 21)
        Me.cmbEstado.TabIndex = 7
        Me.cmbEstado.Text = "L"
        '
        'lblTrafico
        '
        Me.lblTrafico.BackColor = System.Drawing.Color.Transparent
        Me.lblTrafico.Location = New System.Drawing.Point(246, 48)
        Me.lblTrafico.Name = "lblTrafico"
        Me.lblTrafico.Size = New System.Drawing.Size(47, 15)
        Me.lblTrafico.TabIndex = 82
        Me.lblTrafico.Text = "Trafico"
        '
        'cmbTrafico
        '
        Me.cmbTrafico.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem1.DataValue = "H"
        ValueListItem1.DisplayText = "House-House"
        ValueListItem2.DataValue = "P"
        ValueListItem2.DisplayText = "Peer-Peer"
        Me.cmbTrafico.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.cmbTrafico.Location = New System.Drawing.Point(310, 48)
        Me.cmbTrafico.MaxLength = 1
        Me.cmbTrafico.Name = "cmbTrafico"
        Me.cmbTrafico.Size = New System.Drawing.Size(56, 21)
        Me.cmbTrafico.TabIndex = 1
        Me.cmbTrafico.Text = "H"
        '
        'txtTara
        '
        Me.txtTara.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTara.Location = New System.Drawing.Point(120, 120)
        Me.txtTara.MaskInput = "nnnnnnnnn.nn"
        Me.txtTara.Name = "txtTara"
        Me.txtTara.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTara.Size = New System.Drawing.Size(81, 21)
        Me.txtTara.TabIndex = 4
        Me.txtTara.Tag = "REQUERIDO"
        '
        'lblTara
        '
        Me.lblTara.BackColor = System.Drawing.Color.Transparent
        Me.lblTara.Location = New System.Drawing.Point(26, 124)
        Me.lblTara.Name = "lblTara"
        Me.lblTara.Size = New System.Drawing.Size(83, 15)
        Me.lblTara.TabIndex = 79
        Me.lblTara.Text = "Tara"
        '
        'lblSello
        '
        Me.lblSello.BackColor = System.Drawing.Color.Transparent
        Me.lblSello.Location = New System.Drawing.Point(26, 72)
        Me.lblSello.Name = "lblSello"
        Me.lblSello.Size = New System.Drawing.Size(83, 14)
        Me.lblSello.TabIndex = 77
        Me.lblSello.Text = "Sellos"
        '
        'txtSello
        '
        Me.txtSello.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSello.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtSello.Location = New System.Drawing.Point(120, 72)
        Me.txtSello.MaxLength = 25
        Me.txtSello.Name = "txtSello"
        Me.txtSello.Size = New System.Drawing.Size(246, 21)
        Me.txtSello.TabIndex = 2
        Me.txtSello.Tag = "REQUERIDO"
        '
        'lblNumCont
        '
        Me.lblNumCont.BackColor = System.Drawing.Color.Transparent
        Me.lblNumCont.Location = New System.Drawing.Point(26, 54)
        Me.lblNumCont.Name = "lblNumCont"
        Me.lblNumCont.Size = New System.Drawing.Size(83, 14)
        Me.lblNumCont.TabIndex = 75
        Me.lblNumCont.Text = "Num Cont"
        '
        'txtNumCont
        '
        Me.txtNumCont.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumCont.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumCont.Location = New System.Drawing.Point(120, 48)
        Me.txtNumCont.MaxLength = 15
        Me.txtNumCont.Name = "txtNumCont"
        Me.txtNumCont.Size = New System.Drawing.Size(120, 21)
        Me.txtNumCont.TabIndex = 0
        Me.txtNumCont.Tag = "REQUERIDO"
        '
        'txtCapacidad
        '
        Me.txtCapacidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCapacidad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCapacidad.Location = New System.Drawing.Point(310, 120)
        Me.txtCapacidad.MaxLength = 2
        Me.txtCapacidad.Name = "txtCapacidad"
        Me.txtCapacidad.Size = New System.Drawing.Size(56, 21)
        Me.txtCapacidad.TabIndex = 5
        Me.txtCapacidad.Tag = "REQUERIDO"
        '
        'grpBarraDeBotones
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance26
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RoundedSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(1007, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance27.ImageBackground = Global.VALMELIX.My.Resources.Resources.Salir32
        Appearance27.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance27
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonFlat
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(971, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'grpCuerpoVehiculos
        '
        Me.grpCuerpoVehiculos.Controls.Add(Me.lblModelo)
        Me.grpCuerpoVehiculos.Controls.Add(Me.txtModelo)
        Me.grpCuerpoVehiculos.Controls.Add(Me.txtPeso)
        Me.grpCuerpoVehiculos.Controls.Add(Me.lblPeso)
        Me.grpCuerpoVehiculos.Controls.Add(Me.lblMarca)
        Me.grpCuerpoVehiculos.Controls.Add(Me.txtMarca)
        Me.grpCuerpoVehiculos.Controls.Add(Me.lblVin)
        Me.grpCuerpoVehiculos.Controls.Add(Me.txtVin)
        Me.grpCuerpoVehiculos.Location = New System.Drawing.Point(0, 46)
        Me.grpCuerpoVehiculos.Name = "grpCuerpoVehiculos"
        Me.grpCuerpoVehiculos.Size = New System.Drawing.Size(410, 199)
        Me.grpCuerpoVehiculos.TabIndex = 3
        Me.grpCuerpoVehiculos.Text = "Vehiculos"
        Me.grpCuerpoVehiculos.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'lblModelo
        '
        Me.lblModelo.BackColor = System.Drawing.Color.Transparent
        Me.lblModelo.Location = New System.Drawing.Point(28, 98)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Size = New System.Drawing.Size(83, 14)
        Me.lblModelo.TabIndex = 82
        Me.lblModelo.Text = "Modelo"
        '
        'txtModelo
        '
        Me.txtModelo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtModelo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtModelo.Location = New System.Drawing.Point(117, 98)
        Me.txtModelo.MaxLength = 30
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(246, 21)
        Me.txtModelo.TabIndex = 2
        Me.txtModelo.Tag = "REQUERIDO"
        '
        'txtPeso
        '
        Me.txtPeso.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPeso.Location = New System.Drawing.Point(117, 120)
        Me.txtPeso.MaskInput = "nnnnnnnnn.nn"
        Me.txtPeso.Name = "txtPeso"
        Me.txtPeso.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPeso.Size = New System.Drawing.Size(81, 21)
        Me.txtPeso.TabIndex = 3
        '
        'lblPeso
        '
        Me.lblPeso.BackColor = System.Drawing.Color.Transparent
        Me.lblPeso.Location = New System.Drawing.Point(29, 121)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(83, 15)
        Me.lblPeso.TabIndex = 79
        Me.lblPeso.Text = "Peso (Kgs)"
        '
        'lblMarca
        '
        Me.lblMarca.BackColor = System.Drawing.Color.Transparent
        Me.lblMarca.Location = New System.Drawing.Point(28, 76)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Size = New System.Drawing.Size(83, 14)
        Me.lblMarca.TabIndex = 77
        Me.lblMarca.Text = "Marca"
        '
        'txtMarca
        '
        Me.txtMarca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMarca.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMarca.Location = New System.Drawing.Point(117, 76)
        Me.txtMarca.MaxLength = 30
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(246, 21)
        Me.txtMarca.TabIndex = 1
        Me.txtMarca.Tag = "REQUERIDO"
        '
        'lblVin
        '
        Me.lblVin.BackColor = System.Drawing.Color.Transparent
        Me.lblVin.Location = New System.Drawing.Point(28, 58)
        Me.lblVin.Name = "lblVin"
        Me.lblVin.Size = New System.Drawing.Size(83, 14)
        Me.lblVin.TabIndex = 75
        Me.lblVin.Text = "Vin"
        '
        'txtVin
        '
        Me.txtVin.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtVin.Location = New System.Drawing.Point(117, 52)
        Me.txtVin.MaxLength = 20
        Me.txtVin.Name = "txtVin"
        Me.txtVin.Size = New System.Drawing.Size(246, 21)
        Me.txtVin.TabIndex = 0
        Me.txtVin.Tag = "REQUERIDO"
        '
        'grpCuerpoCarga
        '
        Me.grpCuerpoCarga.Controls.Add(Me.lblPatente)
        Me.grpCuerpoCarga.Controls.Add(Me.txtPatente)
        Me.grpCuerpoCarga.Controls.Add(Me.btnBuscarFolio)
        Me.grpCuerpoCarga.Controls.Add(Me.lblFolioDeposito)
        Me.grpCuerpoCarga.Controls.Add(Me.txtFolioDeposito)
        Me.grpCuerpoCarga.Controls.Add(Me.cmbCS_Imo)
        Me.grpCuerpoCarga.Controls.Add(Me.lblEmbalaje)
        Me.grpCuerpoCarga.Controls.Add(Me.cmbEmbalaje)
        Me.grpCuerpoCarga.Controls.Add(Me.txtDescripcionDeLaMercancia)
        Me.grpCuerpoCarga.Controls.Add(Me.lblDescripMercancia)
        Me.grpCuerpoCarga.Controls.Add(Me.lblCS_Peso)
        Me.grpCuerpoCarga.Controls.Add(Me.lblCS_UN)
        Me.grpCuerpoCarga.Controls.Add(Me.txtCS_Un)
        Me.grpCuerpoCarga.Controls.Add(Me.txtCS_Peso)
        Me.grpCuerpoCarga.Controls.Add(Me.lblCS_Cantidad)
        Me.grpCuerpoCarga.Controls.Add(Me.txtCS_Cantidad)
        Me.grpCuerpoCarga.Controls.Add(Me.lblCS_Imo)
        Me.grpCuerpoCarga.Controls.Add(Me.lblCS_Voluminoso)
        Me.grpCuerpoCarga.Controls.Add(Me.cmbCS_Voluminoso)
        Me.grpCuerpoCarga.Controls.Add(Me.lblCS_MarcasYNumeros)
        Me.grpCuerpoCarga.Controls.Add(Me.txtCS_Marca)
        Me.grpCuerpoCarga.Location = New System.Drawing.Point(425, 473)
        Me.grpCuerpoCarga.Name = "grpCuerpoCarga"
        Me.grpCuerpoCarga.Size = New System.Drawing.Size(410, 199)
        Me.grpCuerpoCarga.TabIndex = 1
        Me.grpCuerpoCarga.Text = "Mercancía"
        Me.grpCuerpoCarga.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'lblPatente
        '
        Me.lblPatente.BackColor = System.Drawing.Color.Transparent
        Me.lblPatente.Location = New System.Drawing.Point(12, 24)
        Me.lblPatente.Name = "lblPatente"
        Me.lblPatente.Size = New System.Drawing.Size(49, 14)
        Me.lblPatente.TabIndex = 143
        Me.lblPatente.Text = "Patente"
        '
        'txtPatente
        '
        Appearance28.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtPatente.Appearance = Appearance28
        Me.txtPatente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPatente.Location = New System.Drawing.Point(95, 21)
        Me.txtPatente.MaxLength = 4
        Me.txtPatente.Name = "txtPatente"
        Me.txtPatente.Size = New System.Drawing.Size(100, 21)
        Me.txtPatente.TabIndex = 0
        Me.txtPatente.Tag = "REQUERIDO"
        Me.txtPatente.Text = "Patente"
        '
        'btnBuscarFolio
        '
        Me.btnBuscarFolio.Location = New System.Drawing.Point(368, 20)
        Me.btnBuscarFolio.Name = "btnBuscarFolio"
        Me.btnBuscarFolio.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarFolio.TabIndex = 2
        Me.btnBuscarFolio.Text = "?"
        '
        'lblFolioDeposito
        '
        Me.lblFolioDeposito.BackColor = System.Drawing.Color.Transparent
        Me.lblFolioDeposito.Location = New System.Drawing.Point(201, 25)
        Me.lblFolioDeposito.Name = "lblFolioDeposito"
        Me.lblFolioDeposito.Size = New System.Drawing.Size(75, 13)
        Me.lblFolioDeposito.TabIndex = 140
        Me.lblFolioDeposito.Text = "Folio Deposito"
        '
        'txtFolioDeposito
        '
        Me.txtFolioDeposito.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolioDeposito.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFolioDeposito.Location = New System.Drawing.Point(284, 21)
        Me.txtFolioDeposito.MaxLength = 20
        Me.txtFolioDeposito.Name = "txtFolioDeposito"
        Me.txtFolioDeposito.Size = New System.Drawing.Size(78, 21)
        Me.txtFolioDeposito.TabIndex = 1
        Me.txtFolioDeposito.Tag = "REQUERIDO"
        '
        'cmbCS_Imo
        '
        Me.cmbCS_Imo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbCS_Imo.DataSource = Me.IMOBindingSource
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbCS_Imo.DisplayLayout.Appearance = Appearance29
        UltraGridColumn35.Header.VisiblePosition = 0
        UltraGridColumn35.Width = 20
        UltraGridColumn36.Header.VisiblePosition = 1
        UltraGridColumn36.Width = 220
        UltraGridColumn37.Header.VisiblePosition = 2
        UltraGridColumn37.Hidden = True
        UltraGridColumn37.Width = 150
        UltraGridColumn38.Header.VisiblePosition = 3
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38})
        UltraGridColumn39.Header.VisiblePosition = 0
        UltraGridColumn40.Header.VisiblePosition = 1
        UltraGridColumn41.Header.VisiblePosition = 2
        UltraGridColumn42.Header.VisiblePosition = 3
        UltraGridColumn43.Header.VisiblePosition = 4
        UltraGridColumn44.Header.VisiblePosition = 5
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44})
        Me.cmbCS_Imo.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.cmbCS_Imo.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.cmbCS_Imo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbCS_Imo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbCS_Imo.DisplayLayout.GroupByBox.Appearance = Appearance30
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbCS_Imo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance31
        Me.cmbCS_Imo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance32.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance32.BackColor2 = System.Drawing.SystemColors.Control
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbCS_Imo.DisplayLayout.GroupByBox.PromptAppearance = Appearance32
        Me.cmbCS_Imo.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbCS_Imo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbCS_Imo.DisplayLayout.Override.ActiveCellAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.SystemColors.Highlight
        Appearance34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbCS_Imo.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Me.cmbCS_Imo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbCS_Imo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCS_Imo.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Appearance36.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbCS_Imo.DisplayLayout.Override.CellAppearance = Appearance36
        Me.cmbCS_Imo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbCS_Imo.DisplayLayout.Override.CellPadding = 0
        Appearance37.BackColor = System.Drawing.SystemColors.Control
        Appearance37.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance37.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbCS_Imo.DisplayLayout.Override.GroupByRowAppearance = Appearance37
        Appearance38.TextHAlignAsString = "Left"
        Me.cmbCS_Imo.DisplayLayout.Override.HeaderAppearance = Appearance38
        Me.cmbCS_Imo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbCS_Imo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Me.cmbCS_Imo.DisplayLayout.Override.RowAppearance = Appearance39
        Me.cmbCS_Imo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbCS_Imo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance40
        Me.cmbCS_Imo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbCS_Imo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbCS_Imo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbCS_Imo.DisplayMember = "DESC_IMO"
        Me.cmbCS_Imo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbCS_Imo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCS_Imo.Location = New System.Drawing.Point(95, 144)
        Me.cmbCS_Imo.Name = "cmbCS_Imo"
        Me.cmbCS_Imo.Size = New System.Drawing.Size(99, 20)
        Me.cmbCS_Imo.TabIndex = 6
        Me.tooTipGeneral.SetToolTip(Me.cmbCS_Imo, "Indica la peligrosidad de la Carga")
        Me.cmbCS_Imo.ValueMember = "IMO"
        '
        'IMOBindingSource
        '
        Me.IMOBindingSource.DataMember = "IMO"
        Me.IMOBindingSource.DataSource = Me.Catalogos
        '
        'lblEmbalaje
        '
        Me.lblEmbalaje.BackColor = System.Drawing.Color.Transparent
        Me.lblEmbalaje.Location = New System.Drawing.Point(12, 52)
        Me.lblEmbalaje.Name = "lblEmbalaje"
        Me.lblEmbalaje.Size = New System.Drawing.Size(65, 14)
        Me.lblEmbalaje.TabIndex = 138
        Me.lblEmbalaje.Text = "Embalaje"
        '
        'cmbEmbalaje
        '
        Me.cmbEmbalaje.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmbEmbalaje.DataSource = Me.EMBALAJESBindingSource
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbEmbalaje.DisplayLayout.Appearance = Appearance41
        UltraGridColumn45.Header.VisiblePosition = 0
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 1
        UltraGridColumn46.Width = 270
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn45, UltraGridColumn46})
        Me.cmbEmbalaje.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.cmbEmbalaje.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbEmbalaje.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance42.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbEmbalaje.DisplayLayout.GroupByBox.Appearance = Appearance42
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbEmbalaje.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance43
        Me.cmbEmbalaje.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance44.BackColor2 = System.Drawing.SystemColors.Control
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbEmbalaje.DisplayLayout.GroupByBox.PromptAppearance = Appearance44
        Me.cmbEmbalaje.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbEmbalaje.DisplayLayout.MaxRowScrollRegions = 1
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbEmbalaje.DisplayLayout.Override.ActiveCellAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.SystemColors.Highlight
        Appearance46.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbEmbalaje.DisplayLayout.Override.ActiveRowAppearance = Appearance46
        Me.cmbEmbalaje.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbEmbalaje.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Me.cmbEmbalaje.DisplayLayout.Override.CardAreaAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Appearance48.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbEmbalaje.DisplayLayout.Override.CellAppearance = Appearance48
        Me.cmbEmbalaje.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbEmbalaje.DisplayLayout.Override.CellPadding = 0
        Appearance49.BackColor = System.Drawing.SystemColors.Control
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbEmbalaje.DisplayLayout.Override.GroupByRowAppearance = Appearance49
        Appearance50.TextHAlignAsString = "Left"
        Me.cmbEmbalaje.DisplayLayout.Override.HeaderAppearance = Appearance50
        Me.cmbEmbalaje.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbEmbalaje.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Me.cmbEmbalaje.DisplayLayout.Override.RowAppearance = Appearance51
        Me.cmbEmbalaje.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbEmbalaje.DisplayLayout.Override.TemplateAddRowAppearance = Appearance52
        Me.cmbEmbalaje.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbEmbalaje.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbEmbalaje.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbEmbalaje.DisplayMember = "DESC_EMBALAJE"
        Me.cmbEmbalaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbEmbalaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEmbalaje.Location = New System.Drawing.Point(95, 44)
        Me.cmbEmbalaje.Name = "cmbEmbalaje"
        Me.cmbEmbalaje.Size = New System.Drawing.Size(294, 22)
        Me.cmbEmbalaje.TabIndex = 3
        Me.cmbEmbalaje.ValueMember = "EMBALAJE"
        '
        'EMBALAJESBindingSource
        '
        Me.EMBALAJESBindingSource.DataMember = "EMBALAJES"
        Me.EMBALAJESBindingSource.DataSource = Me.Catalogos
        '
        'txtDescripcionDeLaMercancia
        '
        Me.txtDescripcionDeLaMercancia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcionDeLaMercancia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDescripcionDeLaMercancia.Location = New System.Drawing.Point(95, 69)
        Me.txtDescripcionDeLaMercancia.MaxLength = 500
        Me.txtDescripcionDeLaMercancia.Multiline = True
        Me.txtDescripcionDeLaMercancia.Name = "txtDescripcionDeLaMercancia"
        Me.txtDescripcionDeLaMercancia.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescripcionDeLaMercancia.Size = New System.Drawing.Size(294, 40)
        Me.txtDescripcionDeLaMercancia.TabIndex = 4
        Me.txtDescripcionDeLaMercancia.Tag = "REQUERIDO"
        Me.txtDescripcionDeLaMercancia.Text = "DESCRIPCION DE LA MERCANCIA"
        '
        'lblDescripMercancia
        '
        Me.lblDescripMercancia.BackColor = System.Drawing.Color.Transparent
        Me.lblDescripMercancia.Location = New System.Drawing.Point(12, 72)
        Me.lblDescripMercancia.Name = "lblDescripMercancia"
        Me.lblDescripMercancia.Size = New System.Drawing.Size(84, 35)
        Me.lblDescripMercancia.TabIndex = 137
        Me.lblDescripMercancia.Text = "Descripción de la Mercancía"
        '
        'lblCS_Peso
        '
        Me.lblCS_Peso.BackColor = System.Drawing.Color.Transparent
        Me.lblCS_Peso.Location = New System.Drawing.Point(228, 173)
        Me.lblCS_Peso.Name = "lblCS_Peso"
        Me.lblCS_Peso.Size = New System.Drawing.Size(70, 14)
        Me.lblCS_Peso.TabIndex = 134
        Me.lblCS_Peso.Text = "Peso (Kgs)"
        '
        'lblCS_UN
        '
        Me.lblCS_UN.BackColor = System.Drawing.Color.Transparent
        Me.lblCS_UN.Location = New System.Drawing.Point(200, 145)
        Me.lblCS_UN.Name = "lblCS_UN"
        Me.lblCS_UN.Size = New System.Drawing.Size(25, 14)
        Me.lblCS_UN.TabIndex = 133
        Me.lblCS_UN.Text = "UN"
        '
        'txtCS_Un
        '
        Me.txtCS_Un.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCS_Un.Location = New System.Drawing.Point(231, 144)
        Me.txtCS_Un.MaxLength = 10
        Me.txtCS_Un.Name = "txtCS_Un"
        Me.txtCS_Un.Size = New System.Drawing.Size(28, 21)
        Me.txtCS_Un.TabIndex = 7
        Me.tooTipGeneral.SetToolTip(Me.txtCS_Un, "Indica la subclase del IMO especifico, si no es peligrosa su valor sera 0")
        '
        'txtCS_Peso
        '
        Me.txtCS_Peso.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCS_Peso.Location = New System.Drawing.Point(308, 169)
        Me.txtCS_Peso.MaskInput = "nnnnnnnnn.nn"
        Me.txtCS_Peso.Name = "txtCS_Peso"
        Me.txtCS_Peso.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCS_Peso.Size = New System.Drawing.Size(81, 21)
        Me.txtCS_Peso.TabIndex = 10
        '
        'lblCS_Cantidad
        '
        Me.lblCS_Cantidad.BackColor = System.Drawing.Color.Transparent
        Me.lblCS_Cantidad.Location = New System.Drawing.Point(12, 171)
        Me.lblCS_Cantidad.Name = "lblCS_Cantidad"
        Me.lblCS_Cantidad.Size = New System.Drawing.Size(55, 14)
        Me.lblCS_Cantidad.TabIndex = 130
        Me.lblCS_Cantidad.Text = "Cantidad"
        '
        'txtCS_Cantidad
        '
        Me.txtCS_Cantidad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCS_Cantidad.Location = New System.Drawing.Point(95, 169)
        Me.txtCS_Cantidad.MaskInput = "nnnnnnnnn"
        Me.txtCS_Cantidad.Name = "txtCS_Cantidad"
        Me.txtCS_Cantidad.Size = New System.Drawing.Size(99, 21)
        Me.txtCS_Cantidad.TabIndex = 9
        '
        'lblCS_Imo
        '
        Me.lblCS_Imo.BackColor = System.Drawing.Color.Transparent
        Me.lblCS_Imo.Location = New System.Drawing.Point(12, 145)
        Me.lblCS_Imo.Name = "lblCS_Imo"
        Me.lblCS_Imo.Size = New System.Drawing.Size(30, 14)
        Me.lblCS_Imo.TabIndex = 128
        Me.lblCS_Imo.Text = "IMO"
        '
        'lblCS_Voluminoso
        '
        Me.lblCS_Voluminoso.BackColor = System.Drawing.Color.Transparent
        Me.lblCS_Voluminoso.Location = New System.Drawing.Point(265, 146)
        Me.lblCS_Voluminoso.Name = "lblCS_Voluminoso"
        Me.lblCS_Voluminoso.Size = New System.Drawing.Size(79, 14)
        Me.lblCS_Voluminoso.TabIndex = 127
        Me.lblCS_Voluminoso.Text = "¿Voluminoso?"
        '
        'cmbCS_Voluminoso
        '
        Me.cmbCS_Voluminoso.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem5.DataValue = "N"
        ValueListItem5.DisplayText = "NO"
        ValueListItem6.DataValue = "S"
        ValueListItem6.DisplayText = "SI"
        Me.cmbCS_Voluminoso.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6})
        Me.cmbCS_Voluminoso.Location = New System.Drawing.Point(344, 144)
        Me.cmbCS_Voluminoso.MaxLength = 1
        Me.cmbCS_Voluminoso.Name = "cmbCS_Voluminoso"
        Me.cmbCS_Voluminoso.Size = New System.Drawing.Size(45, 21)
        Me.cmbCS_Voluminoso.TabIndex = 8
        Me.cmbCS_Voluminoso.Text = "NO"
        '
        'lblCS_MarcasYNumeros
        '
        Me.lblCS_MarcasYNumeros.BackColor = System.Drawing.Color.Transparent
        Me.lblCS_MarcasYNumeros.Location = New System.Drawing.Point(12, 110)
        Me.lblCS_MarcasYNumeros.Name = "lblCS_MarcasYNumeros"
        Me.lblCS_MarcasYNumeros.Size = New System.Drawing.Size(53, 37)
        Me.lblCS_MarcasYNumeros.TabIndex = 124
        Me.lblCS_MarcasYNumeros.Text = "Marcas y Numeros"
        '
        'txtCS_Marca
        '
        Me.txtCS_Marca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCS_Marca.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCS_Marca.Location = New System.Drawing.Point(95, 114)
        Me.txtCS_Marca.MaxLength = 200
        Me.txtCS_Marca.Multiline = True
        Me.txtCS_Marca.Name = "txtCS_Marca"
        Me.txtCS_Marca.Size = New System.Drawing.Size(294, 27)
        Me.txtCS_Marca.TabIndex = 5
        '
        'statBar
        '
        Me.statBar.Location = New System.Drawing.Point(0, 675)
        Me.statBar.Name = "statBar"
        Me.statBar.Size = New System.Drawing.Size(1007, 25)
        Me.statBar.TabIndex = 33
        Me.statBar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(998, 173)
        '
        'grpCuerpo2
        '
        Me.grpCuerpo2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo2.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.grpCuerpo2.Controls.Add(Me.utabFiles)
        Me.grpCuerpo2.Controls.Add(Me.utabVehiculos)
        Me.grpCuerpo2.Location = New System.Drawing.Point(6, 273)
        Me.grpCuerpo2.Name = "grpCuerpo2"
        Me.grpCuerpo2.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.grpCuerpo2.Size = New System.Drawing.Size(1000, 196)
        Me.grpCuerpo2.TabIndex = 7
        UltraTab7.TabPage = Me.utabVehiculos
        UltraTab7.Text = "Mercancía"
        UltraTab8.TabPage = Me.utabFiles
        UltraTab8.Text = "¿Tienes la Información en archivo ?, Subela!"
        Me.grpCuerpo2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab7, UltraTab8})
        Me.grpCuerpo2.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'cmbRecintoOrigen
        '
        Me.cmbRecintoOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Appearance53.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbRecintoOrigen.DisplayLayout.Appearance = Appearance53
        Me.cmbRecintoOrigen.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintoOrigen.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance54.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance54.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance54.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.Appearance = Appearance54
        Appearance55.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance55
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance56.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance56.BackColor2 = System.Drawing.SystemColors.Control
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance56.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.PromptAppearance = Appearance56
        Me.cmbRecintoOrigen.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbRecintoOrigen.DisplayLayout.MaxRowScrollRegions = 1
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbRecintoOrigen.DisplayLayout.Override.ActiveCellAppearance = Appearance57
        Appearance58.BackColor = System.Drawing.SystemColors.Highlight
        Appearance58.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbRecintoOrigen.DisplayLayout.Override.ActiveRowAppearance = Appearance58
        Me.cmbRecintoOrigen.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintoOrigen.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoOrigen.DisplayLayout.Override.CardAreaAppearance = Appearance59
        Appearance60.BorderColor = System.Drawing.Color.Silver
        Appearance60.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbRecintoOrigen.DisplayLayout.Override.CellAppearance = Appearance60
        Me.cmbRecintoOrigen.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbRecintoOrigen.DisplayLayout.Override.CellPadding = 0
        Appearance61.BackColor = System.Drawing.SystemColors.Control
        Appearance61.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance61.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance61.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoOrigen.DisplayLayout.Override.GroupByRowAppearance = Appearance61
        Appearance62.TextHAlignAsString = "Left"
        Me.cmbRecintoOrigen.DisplayLayout.Override.HeaderAppearance = Appearance62
        Me.cmbRecintoOrigen.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbRecintoOrigen.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        Appearance63.BorderColor = System.Drawing.Color.Silver
        Me.cmbRecintoOrigen.DisplayLayout.Override.RowAppearance = Appearance63
        Me.cmbRecintoOrigen.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance64.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbRecintoOrigen.DisplayLayout.Override.TemplateAddRowAppearance = Appearance64
        Me.cmbRecintoOrigen.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbRecintoOrigen.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbRecintoOrigen.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbRecintoOrigen.DisplayMember = "ACRONIMO"
        Me.cmbRecintoOrigen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRecintoOrigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRecintoOrigen.Location = New System.Drawing.Point(116, 58)
        Me.cmbRecintoOrigen.Name = "cmbRecintoOrigen"
        Me.cmbRecintoOrigen.Size = New System.Drawing.Size(352, 22)
        Me.cmbRecintoOrigen.TabIndex = 118
        Me.cmbRecintoOrigen.ValueMember = "CLAVE"
        '
        'cmbRecintoDestino
        '
        Me.cmbRecintoDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbRecintoDestino.DisplayLayout.Appearance = Appearance65
        Me.cmbRecintoDestino.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintoDestino.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance66.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance66.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance66.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.Appearance = Appearance66
        Appearance67.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance67
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance68.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance68.BackColor2 = System.Drawing.SystemColors.Control
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance68.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.PromptAppearance = Appearance68
        Me.cmbRecintoDestino.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbRecintoDestino.DisplayLayout.MaxRowScrollRegions = 1
        Appearance69.BackColor = System.Drawing.SystemColors.Window
        Appearance69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbRecintoDestino.DisplayLayout.Override.ActiveCellAppearance = Appearance69
        Appearance70.BackColor = System.Drawing.SystemColors.Highlight
        Appearance70.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbRecintoDestino.DisplayLayout.Override.ActiveRowAppearance = Appearance70
        Me.cmbRecintoDestino.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintoDestino.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoDestino.DisplayLayout.Override.CardAreaAppearance = Appearance71
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Appearance72.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbRecintoDestino.DisplayLayout.Override.CellAppearance = Appearance72
        Me.cmbRecintoDestino.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbRecintoDestino.DisplayLayout.Override.CellPadding = 0
        Appearance73.BackColor = System.Drawing.SystemColors.Control
        Appearance73.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance73.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance73.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoDestino.DisplayLayout.Override.GroupByRowAppearance = Appearance73
        Appearance74.TextHAlignAsString = "Left"
        Me.cmbRecintoDestino.DisplayLayout.Override.HeaderAppearance = Appearance74
        Me.cmbRecintoDestino.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbRecintoDestino.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Appearance75.BorderColor = System.Drawing.Color.Silver
        Me.cmbRecintoDestino.DisplayLayout.Override.RowAppearance = Appearance75
        Me.cmbRecintoDestino.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance76.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbRecintoDestino.DisplayLayout.Override.TemplateAddRowAppearance = Appearance76
        Me.cmbRecintoDestino.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbRecintoDestino.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbRecintoDestino.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbRecintoDestino.DisplayMember = "ACRONIMO"
        Me.cmbRecintoDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRecintoDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRecintoDestino.Location = New System.Drawing.Point(116, 106)
        Me.cmbRecintoDestino.Name = "cmbRecintoDestino"
        Me.cmbRecintoDestino.Size = New System.Drawing.Size(352, 22)
        Me.cmbRecintoDestino.TabIndex = 119
        Me.cmbRecintoDestino.ValueMember = "CLAVE"
        '
        'grpCuerpoMovimientosAlmacen
        '
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.Label1)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.txtPesoAlm)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.Label2)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.txtCantidadAlm)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.txtArea)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.btnBuscarArea)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblArea)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblNombreArea)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.txtAlmacen)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.btnBuscarAlmacen)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblAlmacen)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblNombreAlmacen)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.txtMuelle)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.btnBuscarMuelle)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblMuelle)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblNombreMuelle)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.btnBuscarManiobrista)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblManiobrista)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.lblNombreManiobrista)
        Me.grpCuerpoMovimientosAlmacen.Controls.Add(Me.txtManiobrista)
        Me.grpCuerpoMovimientosAlmacen.Location = New System.Drawing.Point(416, 46)
        Me.grpCuerpoMovimientosAlmacen.Name = "grpCuerpoMovimientosAlmacen"
        Me.grpCuerpoMovimientosAlmacen.Size = New System.Drawing.Size(410, 199)
        Me.grpCuerpoMovimientosAlmacen.TabIndex = 4
        Me.grpCuerpoMovimientosAlmacen.Text = "Movimientos de Almacén"
        Me.grpCuerpoMovimientosAlmacen.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(215, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 14)
        Me.Label1.TabIndex = 194
        Me.Label1.Text = "Peso (Kgs)"
        Me.Label1.Visible = False
        '
        'txtPesoAlm
        '
        Me.txtPesoAlm.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPesoAlm.Location = New System.Drawing.Point(293, 51)
        Me.txtPesoAlm.MaskInput = "nnnnnnnnn.nn"
        Me.txtPesoAlm.Name = "txtPesoAlm"
        Me.txtPesoAlm.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPesoAlm.Size = New System.Drawing.Size(81, 21)
        Me.txtPesoAlm.TabIndex = 1
        Me.txtPesoAlm.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(53, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 14)
        Me.Label2.TabIndex = 193
        Me.Label2.Text = "Cantidad"
        Me.Label2.Visible = False
        '
        'txtCantidadAlm
        '
        Me.txtCantidadAlm.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCantidadAlm.Location = New System.Drawing.Point(122, 51)
        Me.txtCantidadAlm.MaskInput = "nnnnnnnnn"
        Me.txtCantidadAlm.Name = "txtCantidadAlm"
        Me.txtCantidadAlm.Size = New System.Drawing.Size(81, 21)
        Me.txtCantidadAlm.TabIndex = 0
        Me.txtCantidadAlm.Visible = False
        '
        'txtArea
        '
        Me.txtArea.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArea.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtArea.Enabled = False
        Me.txtArea.Location = New System.Drawing.Point(122, 148)
        Me.txtArea.Name = "txtArea"
        Me.txtArea.Size = New System.Drawing.Size(20, 21)
        Me.txtArea.TabIndex = 190
        Me.txtArea.Tag = ""
        '
        'btnBuscarArea
        '
        Me.btnBuscarArea.Enabled = False
        Me.btnBuscarArea.Location = New System.Drawing.Point(143, 152)
        Me.btnBuscarArea.Name = "btnBuscarArea"
        Me.btnBuscarArea.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarArea.TabIndex = 5
        Me.btnBuscarArea.Text = "?"
        Me.btnBuscarArea.Visible = False
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.Transparent
        Me.lblArea.Location = New System.Drawing.Point(53, 151)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(65, 14)
        Me.lblArea.TabIndex = 189
        Me.lblArea.Text = "Area"
        '
        'lblNombreArea
        '
        Me.lblNombreArea.BackColor = System.Drawing.Color.Transparent
        Me.lblNombreArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreArea.Location = New System.Drawing.Point(171, 151)
        Me.lblNombreArea.Name = "lblNombreArea"
        Me.lblNombreArea.Size = New System.Drawing.Size(200, 17)
        Me.lblNombreArea.TabIndex = 188
        Me.lblNombreArea.Text = "AREA"
        '
        'txtAlmacen
        '
        Me.txtAlmacen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAlmacen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtAlmacen.Enabled = False
        Me.txtAlmacen.Location = New System.Drawing.Point(122, 124)
        Me.txtAlmacen.Name = "txtAlmacen"
        Me.txtAlmacen.Size = New System.Drawing.Size(20, 21)
        Me.txtAlmacen.TabIndex = 186
        Me.txtAlmacen.Tag = ""
        '
        'btnBuscarAlmacen
        '
        Me.btnBuscarAlmacen.Location = New System.Drawing.Point(143, 127)
        Me.btnBuscarAlmacen.Name = "btnBuscarAlmacen"
        Me.btnBuscarAlmacen.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarAlmacen.TabIndex = 4
        Me.btnBuscarAlmacen.Text = "?"
        '
        'lblAlmacen
        '
        Me.lblAlmacen.BackColor = System.Drawing.Color.Transparent
        Me.lblAlmacen.Location = New System.Drawing.Point(53, 128)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(65, 14)
        Me.lblAlmacen.TabIndex = 185
        Me.lblAlmacen.Text = "Almacen"
        '
        'lblNombreAlmacen
        '
        Me.lblNombreAlmacen.BackColor = System.Drawing.Color.Transparent
        Me.lblNombreAlmacen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreAlmacen.Location = New System.Drawing.Point(171, 127)
        Me.lblNombreAlmacen.Name = "lblNombreAlmacen"
        Me.lblNombreAlmacen.Size = New System.Drawing.Size(200, 17)
        Me.lblNombreAlmacen.TabIndex = 184
        Me.lblNombreAlmacen.Text = "ALMACEN"
        '
        'txtMuelle
        '
        Me.txtMuelle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMuelle.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMuelle.Enabled = False
        Me.txtMuelle.Location = New System.Drawing.Point(122, 101)
        Me.txtMuelle.Name = "txtMuelle"
        Me.txtMuelle.Size = New System.Drawing.Size(20, 21)
        Me.txtMuelle.TabIndex = 182
        Me.txtMuelle.Tag = ""
        '
        'btnBuscarMuelle
        '
        Me.btnBuscarMuelle.Location = New System.Drawing.Point(143, 103)
        Me.btnBuscarMuelle.Name = "btnBuscarMuelle"
        Me.btnBuscarMuelle.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarMuelle.TabIndex = 3
        Me.btnBuscarMuelle.Text = "?"
        '
        'lblMuelle
        '
        Me.lblMuelle.BackColor = System.Drawing.Color.Transparent
        Me.lblMuelle.Location = New System.Drawing.Point(53, 103)
        Me.lblMuelle.Name = "lblMuelle"
        Me.lblMuelle.Size = New System.Drawing.Size(65, 14)
        Me.lblMuelle.TabIndex = 181
        Me.lblMuelle.Text = "Muelle"
        '
        'lblNombreMuelle
        '
        Me.lblNombreMuelle.BackColor = System.Drawing.Color.Transparent
        Me.lblNombreMuelle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreMuelle.Location = New System.Drawing.Point(171, 106)
        Me.lblNombreMuelle.Name = "lblNombreMuelle"
        Me.lblNombreMuelle.Size = New System.Drawing.Size(200, 17)
        Me.lblNombreMuelle.TabIndex = 180
        Me.lblNombreMuelle.Text = "MUELLE"
        '
        'btnBuscarManiobrista
        '
        Me.btnBuscarManiobrista.Location = New System.Drawing.Point(143, 77)
        Me.btnBuscarManiobrista.Name = "btnBuscarManiobrista"
        Me.btnBuscarManiobrista.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarManiobrista.TabIndex = 2
        Me.btnBuscarManiobrista.Text = "?"
        '
        'lblManiobrista
        '
        Me.lblManiobrista.BackColor = System.Drawing.Color.Transparent
        Me.lblManiobrista.Location = New System.Drawing.Point(53, 80)
        Me.lblManiobrista.Name = "lblManiobrista"
        Me.lblManiobrista.Size = New System.Drawing.Size(65, 14)
        Me.lblManiobrista.TabIndex = 178
        Me.lblManiobrista.Text = "Maniobrista"
        '
        'lblNombreManiobrista
        '
        Me.lblNombreManiobrista.BackColor = System.Drawing.Color.Transparent
        Me.lblNombreManiobrista.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreManiobrista.Location = New System.Drawing.Point(171, 81)
        Me.lblNombreManiobrista.Name = "lblNombreManiobrista"
        Me.lblNombreManiobrista.Size = New System.Drawing.Size(200, 17)
        Me.lblNombreManiobrista.TabIndex = 177
        Me.lblNombreManiobrista.Text = "MANIOBRISTA"
        '
        'txtManiobrista
        '
        Me.txtManiobrista.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtManiobrista.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtManiobrista.Enabled = False
        Me.txtManiobrista.Location = New System.Drawing.Point(122, 77)
        Me.txtManiobrista.Name = "txtManiobrista"
        Me.txtManiobrista.Size = New System.Drawing.Size(20, 21)
        Me.txtManiobrista.TabIndex = 175
        Me.txtManiobrista.Tag = ""
        '
        'btnAgregar
        '
        Appearance77.BackColor = System.Drawing.Color.Gainsboro
        Appearance77.Image = Global.VALMELIX.My.Resources.Resources.boton_agregar_16
        Appearance77.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregar.Appearance = Appearance77
        Me.btnAgregar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonFlat
        Me.btnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Location = New System.Drawing.Point(6, 245)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregar.TabIndex = 66
        Me.tooTipGeneral.SetToolTip(Me.btnAgregar, "Agregar, agrega o modifica nuevo registro")
        '
        'btnEliminar
        '
        Appearance78.BackColor = System.Drawing.Color.Gainsboro
        Appearance78.Image = Global.VALMELIX.My.Resources.Resources.boton_quitar_16
        Appearance78.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_quitar_disabled16
        Me.btnEliminar.Appearance = Appearance78
        Me.btnEliminar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.Location = New System.Drawing.Point(40, 245)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(28, 25)
        Me.btnEliminar.TabIndex = 65
        Me.tooTipGeneral.SetToolTip(Me.btnEliminar, "Borrar, Elimina registro seleccionado")
        '
        'errorProviderCarga
        '
        Me.errorProviderCarga.ContainerControl = Me
        '
        'DS_doctoSolicitudMultiple
        '
        Me.DS_doctoSolicitudMultiple.DataSetName = "DS_doctoSolicitudMultiple"
        Me.DS_doctoSolicitudMultiple.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RECTIFICACIONESBindingSource
        '
        Me.RECTIFICACIONESBindingSource.DataMember = "RECTIFICACIONES"
        Me.RECTIFICACIONESBindingSource.DataSource = Me.DS_doctoSolicitudMultiple
        '
        'SOLMULTIPLEALMACENBindingSource
        '
        Me.SOLMULTIPLEALMACENBindingSource.DataMember = "SOLMULTIPLEALMACEN"
        Me.SOLMULTIPLEALMACENBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'SOLMULTIPLEVEHICULOBindingSource
        '
        Me.SOLMULTIPLEVEHICULOBindingSource.DataMember = "SOLMULTIPLEVEHICULO"
        Me.SOLMULTIPLEVEHICULOBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'SOLMULTIPLECONTENEDORBindingSource
        '
        Me.SOLMULTIPLECONTENEDORBindingSource.DataMember = "SOLMULTIPLECONTENEDOR"
        Me.SOLMULTIPLECONTENEDORBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'btnEliminarTodos
        '
        Me.btnEliminarTodos.Location = New System.Drawing.Point(74, 245)
        Me.btnEliminarTodos.Name = "btnEliminarTodos"
        Me.btnEliminarTodos.Size = New System.Drawing.Size(89, 25)
        Me.btnEliminarTodos.TabIndex = 67
        Me.btnEliminarTodos.Text = "Eliminar Todo"
        '
        'documentoSolMultipleMercancias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1007, 700)
        Me.Controls.Add(Me.btnEliminarTodos)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.grpCuerpoMovimientosAlmacen)
        Me.Controls.Add(Me.grpCuerpoCarga)
        Me.Controls.Add(Me.grpCuerpoContenedor)
        Me.Controls.Add(Me.grpCuerpoVehiculos)
        Me.Controls.Add(Me.grpCuerpo2)
        Me.Controls.Add(Me.statBar)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "documentoSolMultipleMercancias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contenedores / Vehiuclos"
        Me.utabVehiculos.ResumeLayout(False)
        CType(Me.gridMercancias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLECARGABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AuxDoctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabFiles.ResumeLayout(False)
        Me.utabFiles.PerformLayout()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoContenedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoContenedor.ResumeLayout(False)
        Me.grpCuerpoContenedor.PerformLayout()
        CType(Me.txtPesoCont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOSCONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrafico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSello, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumCont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCapacidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.grpCuerpoVehiculos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoVehiculos.ResumeLayout(False)
        Me.grpCuerpoVehiculos.PerformLayout()
        CType(Me.txtModelo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoCarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoCarga.ResumeLayout(False)
        Me.grpCuerpoCarga.PerformLayout()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolioDeposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCS_Imo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEmbalaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMBALAJESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcionDeLaMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_Un, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_Peso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_Cantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCS_Voluminoso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_Marca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo2.ResumeLayout(False)
        CType(Me.cmbRecintoOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecintoDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoMovimientosAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoMovimientosAlmacen.ResumeLayout(False)
        Me.grpCuerpoMovimientosAlmacen.PerformLayout()
        CType(Me.txtPesoAlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadAlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManiobrista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errorProviderCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_doctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECTIFICACIONESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLEALMACENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLEVEHICULOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLECONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
