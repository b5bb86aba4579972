Partial Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BUQUEOPERACION_SELECT_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BUQUEOPERACION_SELECT", -1)
        Dim NID7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim DESCRIPCION7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim CBAJA7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim REQUIERE_MANIOBRISTA1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REQUIERE_MANIOBRISTA")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BUQUESOPERACION_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BUQUESOPERACION", -1)
        Dim NID8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim DESCRIPCION8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim CBAJA8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim REQUIERE_MANIOBRISTA2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REQUIERE_MANIOBRISTA")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EMP_MANIOBRISTAS_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EMP_MANIOBRISTAS", -1)
        Dim NID10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim NOMBRE12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim RECINTO11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RECINTO")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim MAN_SELECT_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MAN_SELECT", -1)
        Dim NID11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim NOMBRE11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim RECINTO12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RECINTO")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.tabPageOperaciones = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.gridSeleccion_Operaciones_Buque = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.BUQUEOPERACIONSELECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_AuxDoctoAvisoArribo = New VALMELIX.DS_AuxDoctoAvisoArribo()
        Me.gridOperacionesBuque = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.BUQUESOPERACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos()
        Me.btnOperDerecha = New Infragistics.Win.Misc.UltraButton()
        Me.btnOperIzquierda = New Infragistics.Win.Misc.UltraButton()
        Me.tabPageManiobristas = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.gridManiobrista = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.EMPMANIOBRISTASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridSeleccion_Maniobrista = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.MANSELECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnManIzquierda = New Infragistics.Win.Misc.UltraButton()
        Me.btnManDerecha = New Infragistics.Win.Misc.UltraButton()
        Me.tabPageNavieras = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.gridNaviera = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.NAVIERASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridSeleccion_Naviera = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.NAVIERASSELECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnNavIzquierda = New Infragistics.Win.Misc.UltraButton()
        Me.btnNavDerecha = New Infragistics.Win.Misc.UltraButton()
        Me.tabPageAnexos = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.gridArchivos = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ARCHIVOSSELECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnLocalizarArchivoCertificado = New Infragistics.Win.Misc.UltraButton()
        Me.btnBorrarArchivo = New Infragistics.Win.Misc.UltraButton()
        Me.btnLocalizarArchivoSamm3 = New Infragistics.Win.Misc.UltraButton()
        Me.btnLocalizarArchivoShipParticulars = New Infragistics.Win.Misc.UltraButton()
        Me.tabPageRemolquePilotoObs = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lblComentariosGenerales = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPilotos = New Infragistics.Win.Misc.UltraLabel()
        Me.lblRemolcadores = New Infragistics.Win.Misc.UltraLabel()
        Me.txtIdPiloto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdRemolcador = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarPilotos = New Infragistics.Win.Misc.UltraButton()
        Me.txtNombrePilotos = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarRemolcadores = New Infragistics.Win.Misc.UltraButton()
        Me.txtNombreRemolcador = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.tabPageMotivoCancelacion = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lblWarningMessage = New Infragistics.Win.Misc.UltraLabel()
        Me.lblMotivoDeCancelacion = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMotivoDeCancelacion = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.tabPageCargaImpo = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtIDTipo_Carga_Impo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtDescarga_Prevista_Impo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblDescProvImpo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTonelaje_Estimado_Impo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblTonEstImpo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDescrip_CargaImpo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDescripCargaImpo = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarTipoCargaImportacion = New Infragistics.Win.Misc.UltraButton()
        Me.txtTipo_Carga_Impo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCargaImpo = New Infragistics.Win.Misc.UltraLabel()
        Me.tabPageCargaExpo = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtIDTipo_Carga_Expo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtCarga_Prevista_Expo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtTonelaje_Estimado_Expo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblCargaPrevImpo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTipo_Carga_Expo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTonEstExpo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblCargaExpo = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDescrip_CargaExpo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarTipoCargaExportacion = New Infragistics.Win.Misc.UltraButton()
        Me.lblDescripCargaExpo = New Infragistics.Win.Misc.UltraLabel()
        Me.tabPageCargaCabotajeEntrada = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtIDTipo_Carga_Cab_En = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtDescarga_Prevista_Cab_En = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblDesCargaPrevCabEn = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTonelaje_Estimado_Cab_En = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblTonCabEn = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDescrip_Carga_Cab_En = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDesCargaCabEn = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarTipoCargaCabEn = New Infragistics.Win.Misc.UltraButton()
        Me.txtTipo_Carga_Cab_En = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCargaCabEn = New Infragistics.Win.Misc.UltraLabel()
        Me.tabPageCargaCabotajeSalida = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtIDTipo_Carga_CabSal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtDescarga_Prevista_Cab_Sal = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtTonelaje_Estimado_Cab_Sal = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lblCargaPrevCabSal = New Infragistics.Win.Misc.UltraLabel()
        Me.txtTipo_Carga_Cab_Sal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTonCabSal = New Infragistics.Win.Misc.UltraLabel()
        Me.lblCargaCabSal = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDescrip_Carga_Cab_Sal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarTipoCargaCabSal = New Infragistics.Win.Misc.UltraButton()
        Me.lblDesCargaCabSal = New Infragistics.Win.Misc.UltraLabel()
        Me.grpCuerpo1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lblBuqueCancelado = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMMSI = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblMMSI = New Infragistics.Win.Misc.UltraLabel()
        Me.chkAbrirPlantilla = New System.Windows.Forms.CheckBox()
        Me.chkGuardarPlantilla = New System.Windows.Forms.CheckBox()
        Me.lblClaveBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblViaje = New Infragistics.Win.Misc.UltraLabel()
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtTrb = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtEslora = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtManga = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtTrn = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtLetraDeLlamada = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtBandera = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtCalado = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtNombre_Buque = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTRNBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblMangaBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblCaladoBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEsloraBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblTRBBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblBanderaBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblLetraBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarBuque = New Infragistics.Win.Misc.UltraButton()
        Me.lblNombreBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.grpCuerpo3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.btnBuscarCliente = New Infragistics.Win.Misc.UltraButton()
        Me.dtpFechaEstimadaPartida = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.dtpFechaEstimadaArribo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txtIdPuerto_Destino = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdPuerto_Origen = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdPais_Destino = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdPais_Origen = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtFacturar_A = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblFacturar = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarPuertoDestino = New Infragistics.Win.Misc.UltraButton()
        Me.lblPuertoDestino = New Infragistics.Win.Misc.UltraLabel()
        Me.txtPuerto_Destino = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarPaisDestino = New Infragistics.Win.Misc.UltraButton()
        Me.txtPais_Destino = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblPaisDestino = New Infragistics.Win.Misc.UltraLabel()
        Me.lblDatoPPDestino = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarPuertoOrigen = New Infragistics.Win.Misc.UltraButton()
        Me.lblPuertoOrigen = New Infragistics.Win.Misc.UltraLabel()
        Me.txtPuerto_Origen = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarPaisOrigen = New Infragistics.Win.Misc.UltraButton()
        Me.txtPais_Origen = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDatoPPOrigen = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPaisOrigen = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaEstimadaPartida = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFechaEstimadaArribo = New Infragistics.Win.Misc.UltraLabel()
        Me.grpCuerpo2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox()
        Me.tlbarBtnCancelar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnRectificar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnDesHacer = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCopiarDocumento = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnDer = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnIzq = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnAutoasignar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton()
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox()
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEstadoDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmisorDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.lblFCreacionDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCodigoDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.odlgTextFile = New System.Windows.Forms.OpenFileDialog()
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.errorProviderAvisoArribo = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpCuerpo4 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.tabPageOperaciones.SuspendLayout()
        CType(Me.gridSeleccion_Operaciones_Buque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUQUEOPERACIONSELECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AuxDoctoAvisoArribo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridOperacionesBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUQUESOPERACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageManiobristas.SuspendLayout()
        CType(Me.gridManiobrista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPMANIOBRISTASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSeleccion_Maniobrista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MANSELECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageNavieras.SuspendLayout()
        CType(Me.gridNaviera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NAVIERASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSeleccion_Naviera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NAVIERASSELECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageAnexos.SuspendLayout()
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSSELECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageRemolquePilotoObs.SuspendLayout()
        CType(Me.txtIdPiloto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdRemolcador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombrePilotos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreRemolcador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageMotivoCancelacion.SuspendLayout()
        CType(Me.txtMotivoDeCancelacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageCargaImpo.SuspendLayout()
        CType(Me.txtIDTipo_Carga_Impo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescarga_Prevista_Impo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTonelaje_Estimado_Impo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrip_CargaImpo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipo_Carga_Impo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageCargaExpo.SuspendLayout()
        CType(Me.txtIDTipo_Carga_Expo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCarga_Prevista_Expo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTonelaje_Estimado_Expo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipo_Carga_Expo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrip_CargaExpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageCargaCabotajeEntrada.SuspendLayout()
        CType(Me.txtIDTipo_Carga_Cab_En, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescarga_Prevista_Cab_En, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTonelaje_Estimado_Cab_En, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrip_Carga_Cab_En, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipo_Carga_Cab_En, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageCargaCabotajeSalida.SuspendLayout()
        CType(Me.txtIDTipo_Carga_CabSal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescarga_Prevista_Cab_Sal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTonelaje_Estimado_Cab_Sal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipo_Carga_Cab_Sal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrip_Carga_Cab_Sal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo1.SuspendLayout()
        CType(Me.txtMMSI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEslora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLetraDeLlamada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre_Buque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo3.SuspendLayout()
        CType(Me.dtpFechaEstimadaPartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaEstimadaArribo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdPuerto_Destino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdPuerto_Origen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdPais_Destino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdPais_Origen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFacturar_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuerto_Destino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais_Destino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuerto_Origen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais_Origen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo2.SuspendLayout()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errorProviderAvisoArribo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo4.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabPageOperaciones
        '
        Me.tabPageOperaciones.Controls.Add(Me.gridSeleccion_Operaciones_Buque)
        Me.tabPageOperaciones.Controls.Add(Me.gridOperacionesBuque)
        Me.tabPageOperaciones.Controls.Add(Me.btnOperDerecha)
        Me.tabPageOperaciones.Controls.Add(Me.btnOperIzquierda)
        Me.tabPageOperaciones.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageOperaciones.Name = "tabPageOperaciones"
        Me.tabPageOperaciones.Size = New System.Drawing.Size(506, 119)
        '
        'gridSeleccion_Operaciones_Buque
        '
        Me.gridSeleccion_Operaciones_Buque.DataSource = Me.BUQUEOPERACIONSELECTBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Appearance = Appearance1
        NID7.Header.VisiblePosition = 0
        NID7.Hidden = True
        DESCRIPCION7.Header.VisiblePosition = 1
        DESCRIPCION7.Width = 177
        CBAJA7.Header.VisiblePosition = 2
        CBAJA7.Hidden = True
        REQUIERE_MANIOBRISTA1.Header.VisiblePosition = 3
        REQUIERE_MANIOBRISTA1.Hidden = True
        BUQUEOPERACION_SELECT_DisplayLayout_Band0.Columns.AddRange(New Object() {NID7, DESCRIPCION7, CBAJA7, REQUIERE_MANIOBRISTA1})
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.BandsSerializer.Add(BUQUEOPERACION_SELECT_DisplayLayout_Band0)
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance2.BackColor2 = System.Drawing.SystemColors.Control
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.GroupByBox.PromptAppearance = Appearance2
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.MaxColScrollRegions = 1
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance17.BorderColor = System.Drawing.Color.Silver
        Appearance17.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.CellAppearance = Appearance17
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.CellPadding = 0
        Appearance18.BackColor = System.Drawing.SystemColors.Control
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.GroupByRowAppearance = Appearance18
        Appearance3.TextHAlignAsString = "Left"
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.RowAppearance = Appearance4
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.Override.TemplateAddRowAppearance = Appearance7
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridSeleccion_Operaciones_Buque.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridSeleccion_Operaciones_Buque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridSeleccion_Operaciones_Buque.Location = New System.Drawing.Point(301, 3)
        Me.gridSeleccion_Operaciones_Buque.Name = "gridSeleccion_Operaciones_Buque"
        Me.gridSeleccion_Operaciones_Buque.Size = New System.Drawing.Size(192, 113)
        Me.gridSeleccion_Operaciones_Buque.TabIndex = 3
        Me.gridSeleccion_Operaciones_Buque.Tag = "REQUERIDO"
        Me.gridSeleccion_Operaciones_Buque.Text = "Datos de la Operación"
        '
        'BUQUEOPERACIONSELECTBindingSource
        '
        Me.BUQUEOPERACIONSELECTBindingSource.DataMember = "BUQUEOPERACION_SELECT"
        Me.BUQUEOPERACIONSELECTBindingSource.DataSource = Me.DS_AuxDoctoAvisoArribo
        '
        'DS_AuxDoctoAvisoArribo
        '
        Me.DS_AuxDoctoAvisoArribo.DataSetName = "DS_AuxDoctoAvisoArribo"
        Me.DS_AuxDoctoAvisoArribo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gridOperacionesBuque
        '
        Me.gridOperacionesBuque.DataSource = Me.BUQUESOPERACIONBindingSource
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridOperacionesBuque.DisplayLayout.Appearance = Appearance9
        NID8.Header.VisiblePosition = 0
        NID8.Hidden = True
        DESCRIPCION8.Header.VisiblePosition = 1
        DESCRIPCION8.Width = 177
        CBAJA8.Header.VisiblePosition = 2
        CBAJA8.Hidden = True
        REQUIERE_MANIOBRISTA2.Header.VisiblePosition = 3
        REQUIERE_MANIOBRISTA2.Hidden = True
        BUQUESOPERACION_DisplayLayout_Band0.Columns.AddRange(New Object() {NID8, DESCRIPCION8, CBAJA8, REQUIERE_MANIOBRISTA2})
        Me.gridOperacionesBuque.DisplayLayout.BandsSerializer.Add(BUQUESOPERACION_DisplayLayout_Band0)
        Me.gridOperacionesBuque.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridOperacionesBuque.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.gridOperacionesBuque.DisplayLayout.GroupByBox.Appearance = Appearance23
        Appearance24.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridOperacionesBuque.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance24
        Me.gridOperacionesBuque.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance25.BackColor2 = System.Drawing.SystemColors.Control
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridOperacionesBuque.DisplayLayout.GroupByBox.PromptAppearance = Appearance25
        Me.gridOperacionesBuque.DisplayLayout.MaxColScrollRegions = 1
        Me.gridOperacionesBuque.DisplayLayout.MaxRowScrollRegions = 1
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridOperacionesBuque.DisplayLayout.Override.ActiveCellAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.SystemColors.Highlight
        Appearance27.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridOperacionesBuque.DisplayLayout.Override.ActiveRowAppearance = Appearance27
        Me.gridOperacionesBuque.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridOperacionesBuque.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridOperacionesBuque.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Me.gridOperacionesBuque.DisplayLayout.Override.CardAreaAppearance = Appearance28
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Appearance29.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridOperacionesBuque.DisplayLayout.Override.CellAppearance = Appearance29
        Me.gridOperacionesBuque.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridOperacionesBuque.DisplayLayout.Override.CellPadding = 0
        Me.gridOperacionesBuque.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance30.BackColor = System.Drawing.SystemColors.Control
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.gridOperacionesBuque.DisplayLayout.Override.GroupByRowAppearance = Appearance30
        Appearance31.TextHAlignAsString = "Left"
        Me.gridOperacionesBuque.DisplayLayout.Override.HeaderAppearance = Appearance31
        Me.gridOperacionesBuque.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridOperacionesBuque.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Me.gridOperacionesBuque.DisplayLayout.Override.RowAppearance = Appearance32
        Me.gridOperacionesBuque.DisplayLayout.Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand
        Me.gridOperacionesBuque.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridOperacionesBuque.DisplayLayout.Override.TemplateAddRowAppearance = Appearance33
        Me.gridOperacionesBuque.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridOperacionesBuque.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridOperacionesBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridOperacionesBuque.Location = New System.Drawing.Point(10, 3)
        Me.gridOperacionesBuque.Name = "gridOperacionesBuque"
        Me.gridOperacionesBuque.Size = New System.Drawing.Size(192, 113)
        Me.gridOperacionesBuque.TabIndex = 0
        Me.gridOperacionesBuque.Text = "Datos de la Operación"
        '
        'BUQUESOPERACIONBindingSource
        '
        Me.BUQUESOPERACIONBindingSource.DataMember = "BUQUESOPERACION"
        Me.BUQUESOPERACIONBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnOperDerecha
        '
        Me.btnOperDerecha.Location = New System.Drawing.Point(227, 22)
        Me.btnOperDerecha.Name = "btnOperDerecha"
        Me.btnOperDerecha.Size = New System.Drawing.Size(45, 25)
        Me.btnOperDerecha.TabIndex = 1
        Me.btnOperDerecha.Text = ">"
        '
        'btnOperIzquierda
        '
        Me.btnOperIzquierda.Location = New System.Drawing.Point(227, 53)
        Me.btnOperIzquierda.Name = "btnOperIzquierda"
        Me.btnOperIzquierda.Size = New System.Drawing.Size(45, 25)
        Me.btnOperIzquierda.TabIndex = 2
        Me.btnOperIzquierda.Text = "<"
        '
        'tabPageManiobristas
        '
        Me.tabPageManiobristas.Controls.Add(Me.gridManiobrista)
        Me.tabPageManiobristas.Controls.Add(Me.gridSeleccion_Maniobrista)
        Me.tabPageManiobristas.Controls.Add(Me.btnManIzquierda)
        Me.tabPageManiobristas.Controls.Add(Me.btnManDerecha)
        Me.tabPageManiobristas.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageManiobristas.Name = "tabPageManiobristas"
        Me.tabPageManiobristas.Size = New System.Drawing.Size(506, 119)
        '
        'gridManiobrista
        '
        Me.gridManiobrista.DataSource = Me.EMPMANIOBRISTASBindingSource
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridManiobrista.DisplayLayout.Appearance = Appearance34
        NID10.Header.VisiblePosition = 0
        NID10.Hidden = True
        NOMBRE12.Header.VisiblePosition = 1
        NOMBRE12.Width = 171
        RECINTO11.Header.VisiblePosition = 2
        RECINTO11.Hidden = True
        EMP_MANIOBRISTAS_DisplayLayout_Band0.Columns.AddRange(New Object() {NID10, NOMBRE12, RECINTO11})
        Me.gridManiobrista.DisplayLayout.BandsSerializer.Add(EMP_MANIOBRISTAS_DisplayLayout_Band0)
        Me.gridManiobrista.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridManiobrista.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.gridManiobrista.DisplayLayout.GroupByBox.Appearance = Appearance35
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridManiobrista.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance36
        Me.gridManiobrista.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance37.BackColor2 = System.Drawing.SystemColors.Control
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridManiobrista.DisplayLayout.GroupByBox.PromptAppearance = Appearance37
        Me.gridManiobrista.DisplayLayout.MaxColScrollRegions = 1
        Me.gridManiobrista.DisplayLayout.MaxRowScrollRegions = 1
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridManiobrista.DisplayLayout.Override.ActiveCellAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.SystemColors.Highlight
        Appearance39.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridManiobrista.DisplayLayout.Override.ActiveRowAppearance = Appearance39
        Me.gridManiobrista.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridManiobrista.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridManiobrista.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Me.gridManiobrista.DisplayLayout.Override.CardAreaAppearance = Appearance40
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Appearance41.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridManiobrista.DisplayLayout.Override.CellAppearance = Appearance41
        Me.gridManiobrista.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridManiobrista.DisplayLayout.Override.CellPadding = 0
        Me.gridManiobrista.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance42.BackColor = System.Drawing.SystemColors.Control
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.gridManiobrista.DisplayLayout.Override.GroupByRowAppearance = Appearance42
        Appearance43.TextHAlignAsString = "Left"
        Me.gridManiobrista.DisplayLayout.Override.HeaderAppearance = Appearance43
        Me.gridManiobrista.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridManiobrista.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Me.gridManiobrista.DisplayLayout.Override.RowAppearance = Appearance44
        Me.gridManiobrista.DisplayLayout.Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand
        Me.gridManiobrista.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridManiobrista.DisplayLayout.Override.TemplateAddRowAppearance = Appearance45
        Me.gridManiobrista.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridManiobrista.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridManiobrista.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridManiobrista.Location = New System.Drawing.Point(10, 3)
        Me.gridManiobrista.Name = "gridManiobrista"
        Me.gridManiobrista.Size = New System.Drawing.Size(192, 113)
        Me.gridManiobrista.TabIndex = 0
        Me.gridManiobrista.Text = "Maniobrista"
        '
        'EMPMANIOBRISTASBindingSource
        '
        Me.EMPMANIOBRISTASBindingSource.DataMember = "EMP_MANIOBRISTAS"
        Me.EMPMANIOBRISTASBindingSource.DataSource = Me.Catalogos
        '
        'gridSeleccion_Maniobrista
        '
        Me.gridSeleccion_Maniobrista.DataSource = Me.MANSELECTBindingSource
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Appearance46.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridSeleccion_Maniobrista.DisplayLayout.Appearance = Appearance46
        NID11.Header.VisiblePosition = 0
        NID11.Hidden = True
        NOMBRE11.Header.VisiblePosition = 1
        NOMBRE11.Width = 182
        RECINTO12.Header.VisiblePosition = 2
        RECINTO12.Hidden = True
        MAN_SELECT_DisplayLayout_Band0.Columns.AddRange(New Object() {NID11, NOMBRE11, RECINTO12})
        Me.gridSeleccion_Maniobrista.DisplayLayout.BandsSerializer.Add(MAN_SELECT_DisplayLayout_Band0)
        Me.gridSeleccion_Maniobrista.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridSeleccion_Maniobrista.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance47.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Maniobrista.DisplayLayout.GroupByBox.Appearance = Appearance47
        Appearance48.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridSeleccion_Maniobrista.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance48
        Me.gridSeleccion_Maniobrista.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance49.BackColor2 = System.Drawing.SystemColors.Control
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridSeleccion_Maniobrista.DisplayLayout.GroupByBox.PromptAppearance = Appearance49
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
