Partial Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLECARGA", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NidPadre")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embalaje", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescEmbalaje")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marcas")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescMercancia")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imo")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Voluminoso")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Un")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FolioDeposito")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1A As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1B As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLECONTENEDOR", -1)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NidPadre")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Cont")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Trafico")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sello")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tara")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Capacidad")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoM3")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Exporta a Excel lista de Vehiculos duplicados", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLEVEHICULO", -1)
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NidPadre")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vin")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modelo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.utabMercancia = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnEditarCarga = New Infragistics.Win.Misc.UltraButton
        Me.gridCarga = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.SOLMULTIPLECARGABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_AuxDoctoSolicitudMultiple = New VALMELIX.DS_AuxDoctoSolicitudMultiple
        Me.utabContenedores = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnEditarContenedor = New Infragistics.Win.Misc.UltraButton
        Me.gridContenedores = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.SOLMULTIPLECONTENEDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.utabVehiculos = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnXlsVehiculos = New Infragistics.Win.Misc.UltraButton
        Me.btnEditarVehiculo = New Infragistics.Win.Misc.UltraButton
        Me.gridVehiculos = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.SOLMULTIPLEVEHICULOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.utabTransferencia = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblRecintoDestino = New System.Windows.Forms.Label
        Me.cmbRecintoDestino = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.RECINTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New Catalogos
        Me.cmbRecintoOrigen = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblRecintoOrigen = New System.Windows.Forms.Label
        Me.utabResponsable = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnBuscarRepresentanteAduanal = New Infragistics.Win.Misc.UltraButton
        Me.lblDCNomEmpAd = New System.Windows.Forms.Label
        Me.txtNombreEmpAduanal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarEmpAduanal = New Infragistics.Win.Misc.UltraButton
        Me.txtDCEmpAduanal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblPatente = New System.Windows.Forms.Label
        Me.txtPatente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtRepresentanteResponsable = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblRepresentante = New System.Windows.Forms.Label
        Me.lblRfcNombreResponsable = New System.Windows.Forms.Label
        Me.txtNombreResponsable = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtRFCResponsable = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.utabAlmacen = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnEditarAlmacen = New Infragistics.Win.Misc.UltraButton
        Me.gridMovAlmacenes = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.SOLMULTIPLEALMACENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblFechaProgramacion = New System.Windows.Forms.Label
        Me.lblFolioProgramacion = New System.Windows.Forms.Label
        Me.dtpFechaProgramacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtFolioProgramacion = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnBuscarChofer = New Infragistics.Win.Misc.UltraButton
        Me.txtPlacas = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblPlacas = New System.Windows.Forms.Label
        Me.txtNumeroEconomico = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNumeroEconomico = New System.Windows.Forms.Label
        Me.txtNumeroLicencia = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNumeroLicencia = New System.Windows.Forms.Label
        Me.txtNombreChofer = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNombreChofer = New System.Windows.Forms.Label
        Me.txtLineaTransportista = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblLineaTransportista = New System.Windows.Forms.Label
        Me.utabRectificaciones = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.gridRectificaciones = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.SOLMULTIPLERECTIFICABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtpFechaSolicitud = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.lblFechaRectificacion = New System.Windows.Forms.Label
        Me.dtpFechaRectificacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.chkRectificado = New System.Windows.Forms.CheckBox
        Me.utabVehiculosDuplicados = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnXlsVehiculosDuplicados = New Infragistics.Win.Misc.UltraButton
        Me.gridVehiculosDuplicados = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.SOLMULTIPLEVEHICULODUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEmisor = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechaDeCreacion = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCodigo = New Infragistics.Win.Misc.UltraLabel
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblRegimen = New System.Windows.Forms.Label
        Me.cmbRegimen = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.REGIMENESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtPedimento = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblPedimento = New System.Windows.Forms.Label
        Me.lblRegistro = New System.Windows.Forms.Label
        Me.lblBooking = New System.Windows.Forms.Label
        Me.txtRegistro = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtBooking = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnDesHacer = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRectificar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCopiarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnDer = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIzq = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAutoasignar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.btnBuscarConocimientos = New Infragistics.Win.Misc.UltraButton
        Me.btnBuscarPuertoDescarga = New Infragistics.Win.Misc.UltraButton
        Me.btnBuscarPuertoDestino = New Infragistics.Win.Misc.UltraButton
        Me.txtDireccion = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtCp = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtCiudad = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNombreCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtRfcCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEstadoDeSolicitud = New System.Windows.Forms.Label
        Me.chkAbrirPlantilla = New System.Windows.Forms.CheckBox
        Me.chkGuardarPlantilla = New System.Windows.Forms.CheckBox
        Me.cmbTipoDeManiobra = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnBuscarArticulo = New Infragistics.Win.Misc.UltraButton
        Me.btnBuscarViajePorBuque = New Infragistics.Win.Misc.UltraButton
        Me.btnBuscarBuque = New Infragistics.Win.Misc.UltraButton
        Me.dtpFechaEstimadaArribo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.errorProviderDocumento = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpCuerpoInfo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtConocimiento = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblConocimiento = New System.Windows.Forms.Label
        Me.lblFechaFolio = New System.Windows.Forms.Label
        Me.lblFolioEntrada = New System.Windows.Forms.Label
        Me.dtpFechaFolio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtFolioEntrada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpCuerpoPuertos = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblPuertoDescarga = New System.Windows.Forms.Label
        Me.lblPuertoDestino = New System.Windows.Forms.Label
        Me.lblNombrePuertoDescarga = New System.Windows.Forms.Label
        Me.lblNombrePuertoDestino = New System.Windows.Forms.Label
        Me.txtPuertoDescarga = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtPuertoDestino = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpCuerpoCliente = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblCiudadCP = New System.Windows.Forms.Label
        Me.lblDireccion = New System.Windows.Forms.Label
        Me.lblCliente = New System.Windows.Forms.Label
        Me.btnBuscarCliente = New Infragistics.Win.Misc.UltraButton
        Me.grpCuerpoMercancia = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.grpCuerpoOpciones = New Infragistics.Win.Misc.UltraGroupBox
        Me.btnSolicitudesFrecuentes = New Infragistics.Win.Misc.UltraButton
        Me.lblTipoDeManiobra = New System.Windows.Forms.Label
        Me.lblNombreTipoDeArticulo = New System.Windows.Forms.Label
        Me.txtTipoDeArticulo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEta = New System.Windows.Forms.Label
        Me.lblViaje = New System.Windows.Forms.Label
        Me.lblBuque = New System.Windows.Forms.Label
        Me.lblNombreDelBuque = New System.Windows.Forms.Label
        Me.txtIdBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblTipoDeArticulo = New System.Windows.Forms.Label
        Me.ofdSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.ugridExcelExporter = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.lblUltimaActualizacion = New System.Windows.Forms.Label
        Me.utabMercancia.SuspendLayout()
        CType(Me.gridCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLECARGABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AuxDoctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabContenedores.SuspendLayout()
        CType(Me.gridContenedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLECONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabVehiculos.SuspendLayout()
        CType(Me.gridVehiculos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLEVEHICULOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabTransferencia.SuspendLayout()
        CType(Me.cmbRecintoDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecintoOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabResponsable.SuspendLayout()
        CType(Me.txtNombreEmpAduanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDCEmpAduanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRepresentanteResponsable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreResponsable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCResponsable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabAlmacen.SuspendLayout()
        CType(Me.gridMovAlmacenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLEALMACENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaProgramacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolioProgramacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.txtPlacas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroEconomico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroLicencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreChofer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineaTransportista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabRectificaciones.SuspendLayout()
        CType(Me.gridRectificaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLERECTIFICABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaSolicitud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaRectificacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabVehiculosDuplicados.SuspendLayout()
        CType(Me.gridVehiculosDuplicados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOLMULTIPLEVEHICULODUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.cmbRegimen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REGIMENESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBooking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRfcCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoDeManiobra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaEstimadaArribo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errorProviderDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoInfo.SuspendLayout()
        CType(Me.txtConocimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaFolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolioEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoPuertos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoPuertos.SuspendLayout()
        CType(Me.txtPuertoDescarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuertoDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoCliente.SuspendLayout()
        CType(Me.grpCuerpoMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoMercancia.SuspendLayout()
        CType(Me.grpCuerpoOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoOpciones.SuspendLayout()
        CType(Me.txtTipoDeArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'utabMercancia
        '
        Me.utabMercancia.Controls.Add(Me.btnEditarCarga)
        Me.utabMercancia.Controls.Add(Me.gridCarga)
        Me.utabMercancia.Location = New System.Drawing.Point(1, 22)
        Me.utabMercancia.Name = "utabMercancia"
        Me.utabMercancia.Size = New System.Drawing.Size(516, 164)
        '
        'btnEditarCarga
        '
        Me.btnEditarCarga.Location = New System.Drawing.Point(6, 7)
        Me.btnEditarCarga.Name = "btnEditarCarga"
        Me.btnEditarCarga.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarCarga.TabIndex = 0
        Me.btnEditarCarga.Text = "Editar"
        '
        'gridCarga
        '
        Me.gridCarga.DataSource = Me.SOLMULTIPLECARGABindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridCarga.DisplayLayout.Appearance = Appearance1
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridColumn15.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 4
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.Header.VisiblePosition = 5
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn27.Header.VisiblePosition = 6
        UltraGridColumn28.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn28.Header.VisiblePosition = 7
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn29.Header.VisiblePosition = 8
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn30.Header.VisiblePosition = 9
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.Header.VisiblePosition = 10
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.Header.VisiblePosition = 11
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn26, UltraGridColumn16, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.gridCarga.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.gridCarga.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridCarga.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.gridCarga.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridCarga.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        Me.gridCarga.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridCarga.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.gridCarga.DisplayLayout.MaxColScrollRegions = 1
        Me.gridCarga.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridCarga.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Highlight
        Appearance9.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridCarga.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.gridCarga.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridCarga.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance1A.BackColor = System.Drawing.SystemColors.Window
        Me.gridCarga.DisplayLayout.Override.CardAreaAppearance = Appearance1A
        Appearance1B.BorderColor = System.Drawing.Color.Silver
        Appearance1B.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridCarga.DisplayLayout.Override.CellAppearance = Appearance1B
        Me.gridCarga.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridCarga.DisplayLayout.Override.CellPadding = 0
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.gridCarga.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance7.TextHAlignAsString = "Left"
        Me.gridCarga.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.gridCarga.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridCarga.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.Color.Silver
        Me.gridCarga.DisplayLayout.Override.RowAppearance = Appearance2
        Me.gridCarga.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridCarga.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.gridCarga.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridCarga.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridCarga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridCarga.Location = New System.Drawing.Point(7, 35)
        Me.gridCarga.Name = "gridCarga"
        Me.gridCarga.Size = New System.Drawing.Size(497, 123)
        Me.gridCarga.TabIndex = 1
        Me.gridCarga.Text = "Datos de la Operación"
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
        'utabContenedores
        '
        Me.utabContenedores.Controls.Add(Me.btnEditarContenedor)
        Me.utabContenedores.Controls.Add(Me.gridContenedores)
        Me.utabContenedores.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabContenedores.Name = "utabContenedores"
        Me.utabContenedores.Size = New System.Drawing.Size(516, 164)
        '
        'btnEditarContenedor
        '
        Me.btnEditarContenedor.Location = New System.Drawing.Point(6, 7)
        Me.btnEditarContenedor.Name = "btnEditarContenedor"
        Me.btnEditarContenedor.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarContenedor.TabIndex = 0
        Me.btnEditarContenedor.Text = "Editar"
        '
        'gridContenedores
        '
        Me.gridContenedores.DataSource = Me.SOLMULTIPLECONTENEDORBindingSource
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridContenedores.DisplayLayout.Appearance = Appearance21
        UltraGridColumn20.Header.VisiblePosition = 0
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 1
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 2
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.gridContenedores.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.gridContenedores.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridContenedores.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.gridContenedores.DisplayLayout.GroupByBox.Appearance = Appearance23
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridContenedores.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.gridContenedores.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance12.BackColor2 = System.Drawing.SystemColors.Control
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridContenedores.DisplayLayout.GroupByBox.PromptAppearance = Appearance12
        Me.gridContenedores.DisplayLayout.MaxColScrollRegions = 1
        Me.gridContenedores.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridContenedores.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Highlight
        Appearance16.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridContenedores.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Me.gridContenedores.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridContenedores.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Me.gridContenedores.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridContenedores.DisplayLayout.Override.CellAppearance = Appearance18
        Me.gridContenedores.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridContenedores.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.gridContenedores.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        Appearance10.TextHAlignAsString = "Left"
        Me.gridContenedores.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.gridContenedores.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridContenedores.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Me.gridContenedores.DisplayLayout.Override.RowAppearance = Appearance3
        Me.gridContenedores.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridContenedores.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Me.gridContenedores.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridContenedores.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridContenedores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridContenedores.Location = New System.Drawing.Point(7, 35)
        Me.gridContenedores.Name = "gridContenedores"
        Me.gridContenedores.Size = New System.Drawing.Size(497, 123)
        Me.gridContenedores.TabIndex = 1
        Me.gridContenedores.Text = "Datos de la Operación"
        '
        'SOLMULTIPLECONTENEDORBindingSource
        '
        Me.SOLMULTIPLECONTENEDORBindingSource.DataMember = "SOLMULTIPLECONTENEDOR"
        Me.SOLMULTIPLECONTENEDORBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'utabVehiculos
        '
        Me.utabVehiculos.Controls.Add(Me.btnXlsVehiculos)
        Me.utabVehiculos.Controls.Add(Me.btnEditarVehiculo)
        Me.utabVehiculos.Controls.Add(Me.gridVehiculos)
        Me.utabVehiculos.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabVehiculos.Name = "utabVehiculos"
        Me.utabVehiculos.Size = New System.Drawing.Size(516, 164)
        '
        'btnXlsVehiculos
        '
        Appearance26.BackColor = System.Drawing.Color.Gainsboro
        Appearance26.Image = My.Resources.Resources.excel
        Me.btnXlsVehiculos.Appearance = Appearance26
        Me.btnXlsVehiculos.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnXlsVehiculos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXlsVehiculos.Location = New System.Drawing.Point(476, 7)
        Me.btnXlsVehiculos.Name = "btnXlsVehiculos"
        Me.btnXlsVehiculos.Size = New System.Drawing.Size(28, 25)
        Me.btnXlsVehiculos.TabIndex = 88
        UltraToolTipInfo1.ToolTipText = "Exporta a Excel lista de Vehiculos duplicados"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnXlsVehiculos, UltraToolTipInfo1)
        '
        'btnEditarVehiculo
        '
        Me.btnEditarVehiculo.Location = New System.Drawing.Point(6, 7)
        Me.btnEditarVehiculo.Name = "btnEditarVehiculo"
        Me.btnEditarVehiculo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarVehiculo.TabIndex = 0
        Me.btnEditarVehiculo.Text = "Editar"
        '
        'gridVehiculos
        '
        Me.gridVehiculos.DataSource = Me.SOLMULTIPLEVEHICULOBindingSource
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridVehiculos.DisplayLayout.Appearance = Appearance4
        UltraGridColumn24.Header.VisiblePosition = 0
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 1
        UltraGridColumn25.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn10.Width = 165
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.Width = 120
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn12.Width = 106
        UltraGridColumn23.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn24, UltraGridColumn25, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn23})
        Me.gridVehiculos.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridVehiculos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridVehiculos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.gridVehiculos.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridVehiculos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
        Me.gridVehiculos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridVehiculos.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.gridVehiculos.DisplayLayout.MaxColScrollRegions = 1
        Me.gridVehiculos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridVehiculos.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridVehiculos.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.gridVehiculos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridVehiculos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.gridVehiculos.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridVehiculos.DisplayLayout.Override.CellAppearance = Appearance32
        Me.gridVehiculos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridVehiculos.DisplayLayout.Override.CellPadding = 0
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.gridVehiculos.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Appearance34.TextHAlignAsString = "Left"
        Me.gridVehiculos.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.gridVehiculos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridVehiculos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Me.gridVehiculos.DisplayLayout.Override.RowAppearance = Appearance35
        Me.gridVehiculos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridVehiculos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance11
        Me.gridVehiculos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridVehiculos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridVehiculos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridVehiculos.Location = New System.Drawing.Point(7, 35)
        Me.gridVehiculos.Name = "gridVehiculos"
        Me.gridVehiculos.Size = New System.Drawing.Size(497, 123)
        Me.gridVehiculos.TabIndex = 1
        Me.gridVehiculos.Text = "Datos de la Operación"
        '
        'SOLMULTIPLEVEHICULOBindingSource
        '
        Me.SOLMULTIPLEVEHICULOBindingSource.DataMember = "SOLMULTIPLEVEHICULO"
        Me.SOLMULTIPLEVEHICULOBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'utabTransferencia
        '
        Me.utabTransferencia.Controls.Add(Me.lblRecintoDestino)
        Me.utabTransferencia.Controls.Add(Me.cmbRecintoDestino)
        Me.utabTransferencia.Controls.Add(Me.cmbRecintoOrigen)
        Me.utabTransferencia.Controls.Add(Me.lblRecintoOrigen)
        Me.utabTransferencia.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabTransferencia.Name = "utabTransferencia"
        Me.utabTransferencia.Size = New System.Drawing.Size(516, 164)
        '
        'lblRecintoDestino
        '
        Me.lblRecintoDestino.BackColor = System.Drawing.Color.Transparent
        Me.lblRecintoDestino.Location = New System.Drawing.Point(40, 88)
        Me.lblRecintoDestino.Name = "lblRecintoDestino"
        Me.lblRecintoDestino.Size = New System.Drawing.Size(83, 14)
        Me.lblRecintoDestino.TabIndex = 120
        Me.lblRecintoDestino.Text = "Recinto Destino"
        '
        'cmbRecintoDestino
        '
        Me.cmbRecintoDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRecintoDestino.DataSource = Me.RECINTOSBindingSource
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbRecintoDestino.DisplayLayout.Appearance = Appearance36
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
