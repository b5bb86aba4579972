Partial Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOPERSONAL_ACCESO", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CODIGO")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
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
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOACCESO_PERSONAL", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CODIGO")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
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
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoFormatoUnico))
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FORMATOUNICOPERSONAL", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoPersonal")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreTipoPersonal")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoAcceso")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreTipoAcceso")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApellidoPaterno")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApellidoMaterno")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rfc")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Curp")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nss")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaDeNacimiento")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Folio")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IDCredencial")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO", 0)
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PersonalPtda")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoDeArchivo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreTipoDeArchivo")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Archivo")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DireccionLocal")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cmbTipoPersona = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.TIPOPERSONALACCESOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos
        Me.cmbAccesoPersonal = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.TIPOACCESOPERSONALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtpFechaNacimiento = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.dtpFechaVigenciaPoliza = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.utabPersonal = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnXlsLoadPersonal = New Infragistics.Win.Misc.UltraButton
        Me.btnDelFilePersonal = New Infragistics.Win.Misc.UltraButton
        Me.btnAddFilePersonal = New Infragistics.Win.Misc.UltraButton
        Me.btnXlsExpPersonal = New Infragistics.Win.Misc.UltraButton
        Me.btnAddPersonal = New Infragistics.Win.Misc.UltraButton
        Me.btnDelPesonal = New Infragistics.Win.Misc.UltraButton
        Me.gridColeccionPersonal = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.FORMATOUNICOPERSONALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_AuxDoctoFormatoUnico = New VALMELIX.DS_AuxDoctoFormatoUnico
        Me.utabVehiculos = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnXlsLoadVehiculo = New Infragistics.Win.Misc.UltraButton
        Me.btnDelFileVehiculo = New Infragistics.Win.Misc.UltraButton
        Me.btnAddFileVehiculo = New Infragistics.Win.Misc.UltraButton
        Me.btnXlsExpVehiculo = New Infragistics.Win.Misc.UltraButton
        Me.btnAddVehiculo = New Infragistics.Win.Misc.UltraButton
        Me.btnDelVehiculo = New Infragistics.Win.Misc.UltraButton
        Me.gridColeccionVehiculos = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.FORMATOUNICOVEHICULOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.utabAnexos = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pbarProgreso = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.cmbTipoArchivoAcceso = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.TIPOARCHIVOACCESOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnBorrarArchivos = New Infragistics.Win.Misc.UltraButton
        Me.btnLocalizarArchivo = New Infragistics.Win.Misc.UltraButton
        Me.gridArchivos = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ARCHIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.pdfCtrlCode = New Barcodes.PDF417.PDF417Control
        Me.chkAbrirPlantilla = New System.Windows.Forms.CheckBox
        Me.chkGuardarPlantilla = New System.Windows.Forms.CheckBox
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEmisor = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechaDeCreacion = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCodigo = New Infragistics.Win.Misc.UltraLabel
        Me.grpCuerpoInfo2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.grpCuerpoDeColecciones = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnDesHacer = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCopiarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnDer = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIzq = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAutoasignar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton
        Me.toolTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.txtCantidadEntregada = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtObservacionesGenerales = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmbAreaQueVisita = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.AREAACCESOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblArea = New Infragistics.Win.Misc.UltraLabel
        Me.txtNombreAreaEspecifica = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblMotivoActividad = New Infragistics.Win.Misc.UltraLabel
        Me.txtMotivoActividad = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtEmpresaProveedora = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEmpresaProveedora = New Infragistics.Win.Misc.UltraLabel
        Me.txtIDCredencialAcuseRecibo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblIDCredencialAcuse = New Infragistics.Win.Misc.UltraLabel
        Me.txtNombreQuienRecibe = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.dtpfechaEntrega = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtAgente_Aduanal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.txtRepresentante_Legal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtPatente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtNombre_Responsable = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaFinVigencia = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.dtpFechaInicioVigencia = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.chkEntregaCredencial = New System.Windows.Forms.CheckBox
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.errorProviderDocumento = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpDatosGenerales = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblTipoDeSolicitud = New Infragistics.Win.Misc.UltraLabel
        Me.lblTipoDeServicio = New Infragistics.Win.Misc.UltraLabel
        Me.lblObservacionesGenerales = New Infragistics.Win.Misc.UltraLabel
        Me.cmbTipo_De_Empresa = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.TIPOEMPRESAACCESOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtRazon_Social_Solicitante = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblRazonSocial = New Infragistics.Win.Misc.UltraLabel
        Me.optTipo_De_Tramite = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.grpCuerpoInfo1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblFinVigencia = New Infragistics.Win.Misc.UltraLabel
        Me.lblInicioVigencia = New Infragistics.Win.Misc.UltraLabel
        Me.lblVigenciaDelPermiso = New Infragistics.Win.Misc.UltraLabel
        Me.cmbTipo_De_Solicitud = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.TIPOSOLICITUDACCESOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblNumeroEmpresa = New Infragistics.Win.Misc.UltraLabel
        Me.txtNidEmpresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpCuerpo4 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblFechaEntrega = New Infragistics.Win.Misc.UltraLabel
        Me.btnNumeroMenos = New Infragistics.Win.Misc.UltraButton
        Me.btnNumeroMas = New Infragistics.Win.Misc.UltraButton
        Me.lblEtiqueta1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblNumeroDeCredenciales = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.ofdControlArchivos = New System.Windows.Forms.OpenFileDialog
        Me.ofdSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.ugridExcelExporter = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        CType(Me.cmbTipoPersona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOPERSONALACCESOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccesoPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOACCESOPERSONALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaNacimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaVigenciaPoliza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabPersonal.SuspendLayout()
        CType(Me.gridColeccionPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FORMATOUNICOPERSONALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AuxDoctoFormatoUnico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabVehiculos.SuspendLayout()
        CType(Me.gridColeccionVehiculos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FORMATOUNICOVEHICULOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utabAnexos.SuspendLayout()
        CType(Me.cmbTipoArchivoAcceso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOARCHIVOACCESOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.pdfCtrlCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoInfo2.SuspendLayout()
        CType(Me.grpCuerpoDeColecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoDeColecciones.SuspendLayout()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.txtCantidadEntregada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacionesGenerales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAreaQueVisita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AREAACCESOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreAreaEspecifica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMotivoActividad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaProveedora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDCredencialAcuseRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreQuienRecibe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpfechaEntrega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgente_Aduanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRepresentante_Legal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre_Responsable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaFinVigencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaInicioVigencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errorProviderDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDatosGenerales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDatosGenerales.SuspendLayout()
        CType(Me.cmbTipo_De_Empresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOEMPRESAACCESOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazon_Social_Solicitante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTipo_De_Tramite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpoInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpoInfo1.SuspendLayout()
        CType(Me.cmbTipo_De_Solicitud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOSOLICITUDACCESOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo4.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbTipoPersona
        '
        Appearance1.BackColor = System.Drawing.Color.Beige
        Appearance1.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoPersona.Appearance = Appearance1
        Me.cmbTipoPersona.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTipoPersona.DataSource = Me.TIPOPERSONALACCESOBindingSource
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoPersona.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 120
        UltraGridColumn2.Header.Caption = "Tipo de Solicitud"
        UltraGridColumn2.Header.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.None
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Width = 180
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.cmbTipoPersona.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmbTipoPersona.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbTipoPersona.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipoPersona.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipoPersona.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.cmbTipoPersona.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipoPersona.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.cmbTipoPersona.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbTipoPersona.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbTipoPersona.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbTipoPersona.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.cmbTipoPersona.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTipoPersona.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTipoPersona.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbTipoPersona.DisplayLayout.Override.CellAppearance = Appearance9
        Me.cmbTipoPersona.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbTipoPersona.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipoPersona.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Left"
        Me.cmbTipoPersona.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cmbTipoPersona.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTipoPersona.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.cmbTipoPersona.DisplayLayout.Override.RowAppearance = Appearance12
        Me.cmbTipoPersona.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbTipoPersona.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.cmbTipoPersona.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTipoPersona.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTipoPersona.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbTipoPersona.DisplayMember = "NOMBRE"
        Me.cmbTipoPersona.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoPersona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoPersona.Location = New System.Drawing.Point(300, 8)
        Me.cmbTipoPersona.Name = "cmbTipoPersona"
        Me.cmbTipoPersona.Size = New System.Drawing.Size(121, 22)
        Me.cmbTipoPersona.TabIndex = 1
        Me.cmbTipoPersona.Tag = ""
        Me.cmbTipoPersona.ValueMember = "NID"
        Me.cmbTipoPersona.Visible = False
        '
        'TIPOPERSONALACCESOBindingSource
        '
        Me.TIPOPERSONALACCESOBindingSource.DataMember = "TIPOPERSONAL_ACCESO"
        Me.TIPOPERSONALACCESOBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbAccesoPersonal
        '
        Appearance14.BackColor = System.Drawing.Color.Beige
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.cmbAccesoPersonal.Appearance = Appearance14
        Me.cmbAccesoPersonal.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbAccesoPersonal.DataSource = Me.TIPOACCESOPERSONALBindingSource
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.cmbAccesoPersonal.DisplayLayout.Appearance = Appearance15
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 120
        UltraGridColumn6.Header.Caption = "Tipo de Solicitud"
        UltraGridColumn6.Header.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.None
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Width = 120
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.cmbAccesoPersonal.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cmbAccesoPersonal.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbAccesoPersonal.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbAccesoPersonal.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbAccesoPersonal.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.cmbAccesoPersonal.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbAccesoPersonal.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.cmbAccesoPersonal.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbAccesoPersonal.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbAccesoPersonal.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbAccesoPersonal.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.cmbAccesoPersonal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbAccesoPersonal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Me.cmbAccesoPersonal.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbAccesoPersonal.DisplayLayout.Override.CellAppearance = Appearance22
        Me.cmbAccesoPersonal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbAccesoPersonal.DisplayLayout.Override.CellPadding = 0
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbAccesoPersonal.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        Appearance24.TextHAlignAsString = "Left"
        Me.cmbAccesoPersonal.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.cmbAccesoPersonal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbAccesoPersonal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Me.cmbAccesoPersonal.DisplayLayout.Override.RowAppearance = Appearance25
        Me.cmbAccesoPersonal.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbAccesoPersonal.DisplayLayout.Override.TemplateAddRowAppearance = Appearance26
        Me.cmbAccesoPersonal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbAccesoPersonal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbAccesoPersonal.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbAccesoPersonal.DisplayMember = "NOMBRE"
        Me.cmbAccesoPersonal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbAccesoPersonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAccesoPersonal.Location = New System.Drawing.Point(427, 8)
        Me.cmbAccesoPersonal.Name = "cmbAccesoPersonal"
        Me.cmbAccesoPersonal.Size = New System.Drawing.Size(121, 22)
        Me.cmbAccesoPersonal.TabIndex = 2
        Me.cmbAccesoPersonal.Tag = ""
        Me.cmbAccesoPersonal.ValueMember = "NID"
        Me.cmbAccesoPersonal.Visible = False
        '
        'TIPOACCESOPERSONALBindingSource
        '
        Me.TIPOACCESOPERSONALBindingSource.DataMember = "TIPOACCESO_PERSONAL"
        Me.TIPOACCESOPERSONALBindingSource.DataSource = Me.Catalogos
        '
        'dtpFechaNacimiento
        '
        Me.dtpFechaNacimiento.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaNacimiento.DateButtons.Add(DateButton1)
        Me.dtpFechaNacimiento.Location = New System.Drawing.Point(679, 9)
        Me.dtpFechaNacimiento.Name = "dtpFechaNacimiento"
        Me.dtpFechaNacimiento.NonAutoSizeHeight = 21
        Me.dtpFechaNacimiento.Size = New System.Drawing.Size(77, 21)
        Me.dtpFechaNacimiento.TabIndex = 81
        Me.dtpFechaNacimiento.Value = New Date(2009, 11, 10, 0, 0, 0, 0)
        Me.dtpFechaNacimiento.Visible = False
        '
        'dtpFechaVigenciaPoliza
        '
        Me.dtpFechaVigenciaPoliza.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaVigenciaPoliza.DateButtons.Add(DateButton2)
        Me.dtpFechaVigenciaPoliza.Location = New System.Drawing.Point(642, 15)
        Me.dtpFechaVigenciaPoliza.Name = "dtpFechaVigenciaPoliza"
        Me.dtpFechaVigenciaPoliza.NonAutoSizeHeight = 21
        Me.dtpFechaVigenciaPoliza.Size = New System.Drawing.Size(77, 21)
        Me.dtpFechaVigenciaPoliza.TabIndex = 82
        Me.dtpFechaVigenciaPoliza.Value = New Date(2009, 11, 10, 0, 0, 0, 0)
        Me.dtpFechaVigenciaPoliza.Visible = False
        '
        'utabPersonal
        '
        Me.utabPersonal.Controls.Add(Me.btnXlsLoadPersonal)
        Me.utabPersonal.Controls.Add(Me.btnDelFilePersonal)
        Me.utabPersonal.Controls.Add(Me.btnAddFilePersonal)
        Me.utabPersonal.Controls.Add(Me.btnXlsExpPersonal)
        Me.utabPersonal.Controls.Add(Me.btnAddPersonal)
        Me.utabPersonal.Controls.Add(Me.btnDelPesonal)
        Me.utabPersonal.Controls.Add(Me.gridColeccionPersonal)
        Me.utabPersonal.Controls.Add(Me.dtpFechaNacimiento)
        Me.utabPersonal.Controls.Add(Me.cmbAccesoPersonal)
        Me.utabPersonal.Controls.Add(Me.cmbTipoPersona)
        Me.utabPersonal.Location = New System.Drawing.Point(1, 22)
        Me.utabPersonal.Name = "utabPersonal"
        Me.utabPersonal.Size = New System.Drawing.Size(879, 183)
        '
        'btnXlsLoadPersonal
        '
        Appearance27.BackColor = System.Drawing.Color.Gainsboro
        Appearance27.Image = Global.VALMELIX.My.Resources.Resources.Orders32T
        Me.btnXlsLoadPersonal.Appearance = Appearance27
        Me.btnXlsLoadPersonal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnXlsLoadPersonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXlsLoadPersonal.Location = New System.Drawing.Point(8, 73)
        Me.btnXlsLoadPersonal.Name = "btnXlsLoadPersonal"
        Me.btnXlsLoadPersonal.Size = New System.Drawing.Size(28, 25)
        Me.btnXlsLoadPersonal.TabIndex = 90
        '
        'btnDelFilePersonal
        '
        Me.btnDelFilePersonal.Location = New System.Drawing.Point(145, 9)
        Me.btnDelFilePersonal.Name = "btnDelFilePersonal"
        Me.btnDelFilePersonal.Size = New System.Drawing.Size(93, 23)
        Me.btnDelFilePersonal.TabIndex = 89
        Me.btnDelFilePersonal.Text = "Borrar anexo"
        '
        'btnAddFilePersonal
        '
        Me.btnAddFilePersonal.Location = New System.Drawing.Point(42, 9)
        Me.btnAddFilePersonal.Name = "btnAddFilePersonal"
        Me.btnAddFilePersonal.Size = New System.Drawing.Size(93, 23)
        Me.btnAddFilePersonal.TabIndex = 88
        Me.btnAddFilePersonal.Text = "Agregar anexo"
        '
        'btnXlsExpPersonal
        '
        Appearance28.BackColor = System.Drawing.Color.Gainsboro
        Appearance28.Image = Global.VALMELIX.My.Resources.Resources.excel
        Me.btnXlsExpPersonal.Appearance = Appearance28
        Me.btnXlsExpPersonal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnXlsExpPersonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXlsExpPersonal.Location = New System.Drawing.Point(9, 104)
        Me.btnXlsExpPersonal.Name = "btnXlsExpPersonal"
        Me.btnXlsExpPersonal.Size = New System.Drawing.Size(28, 25)
        Me.btnXlsExpPersonal.TabIndex = 86
        '
        'btnAddPersonal
        '
        Appearance29.BackColor = System.Drawing.Color.Gainsboro
        Appearance29.Image = Global.VALMELIX.My.Resources.Resources.boton_agregar_16
        Appearance29.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_agregar_disabled16
        Me.btnAddPersonal.Appearance = Appearance29
        Me.btnAddPersonal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnAddPersonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddPersonal.Location = New System.Drawing.Point(8, 5)
        Me.btnAddPersonal.Name = "btnAddPersonal"
        Me.btnAddPersonal.Size = New System.Drawing.Size(28, 25)
        Me.btnAddPersonal.TabIndex = 85
        '
        'btnDelPesonal
        '
        Appearance30.BackColor = System.Drawing.Color.Gainsboro
        Appearance30.Image = Global.VALMELIX.My.Resources.Resources.boton_quitar_16
        Appearance30.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_quitar_disabled16
        Me.btnDelPesonal.Appearance = Appearance30
        Me.btnDelPesonal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.btnDelPesonal.Enabled = False
        Me.btnDelPesonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelPesonal.Location = New System.Drawing.Point(8, 36)
        Me.btnDelPesonal.Name = "btnDelPesonal"
        Me.btnDelPesonal.Size = New System.Drawing.Size(28, 25)
        Me.btnDelPesonal.TabIndex = 84
        '
        'gridColeccionPersonal
        '
        Me.gridColeccionPersonal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridColeccionPersonal.DataSource = Me.FORMATOUNICOPERSONALBindingSource
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridColeccionPersonal.DisplayLayout.AddNewBox.Appearance = Appearance31
        Me.gridColeccionPersonal.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance32.ImageBackground = CType(resources.GetObject("Appearance32.ImageBackground"), System.Drawing.Image)
        Appearance32.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionPersonal.DisplayLayout.AddNewBox.ButtonAppearance = Appearance32
        Me.gridColeccionPersonal.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridColeccionPersonal.DisplayLayout.AddNewBox.ButtonConnectorStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridColeccionPersonal.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BorderColor = System.Drawing.Color.White
        Me.gridColeccionPersonal.DisplayLayout.Appearance = Appearance33
        UltraGridBand3.AddButtonCaption = "Personal"
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Width = 27
        UltraGridColumn10.EditorControl = Me.cmbTipoPersona
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.EditorControl = Me.cmbAccesoPersonal
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        UltraGridColumn14.Header.VisiblePosition = 5
        UltraGridColumn14.MaxLength = 20
        UltraGridColumn15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        UltraGridColumn15.Header.VisiblePosition = 6
        UltraGridColumn15.MaxLength = 25
        UltraGridColumn16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        UltraGridColumn16.Header.VisiblePosition = 7
        UltraGridColumn16.MaxLength = 25
        UltraGridColumn17.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        UltraGridColumn17.Header.VisiblePosition = 8
        UltraGridColumn17.MaxLength = 15
        UltraGridColumn18.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        UltraGridColumn18.Header.VisiblePosition = 9
        UltraGridColumn18.MaxLength = 30
        UltraGridColumn19.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        UltraGridColumn19.Header.VisiblePosition = 10
        UltraGridColumn19.MaxLength = 11
        UltraGridColumn20.EditorControl = Me.dtpFechaNacimiento
        UltraGridColumn20.Header.VisiblePosition = 11
        UltraGridColumn21.Header.VisiblePosition = 12
        UltraGridColumn21.MaxLength = 25
        UltraGridColumn22.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        UltraGridColumn22.Header.VisiblePosition = 13
        UltraGridColumn22.MaxLength = 25
        UltraGridColumn23.Header.VisiblePosition = 14
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        UltraGridColumn24.Header.VisiblePosition = 0
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 1
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 2
        UltraGridColumn26.Width = 8
        UltraGridColumn27.Header.VisiblePosition = 3
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 4
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 5
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 6
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30})
        Me.gridColeccionPersonal.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.gridColeccionPersonal.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.gridColeccionPersonal.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridColeccionPersonal.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance34.FontData.Name = "Trebuchet MS"
        Appearance34.FontData.SizeInPoints = 9.0!
        Appearance34.ForeColor = System.Drawing.Color.White
        Appearance34.TextHAlignAsString = "Right"
        Me.gridColeccionPersonal.DisplayLayout.CaptionAppearance = Appearance34
        Me.gridColeccionPersonal.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("gridColeccionPersonal.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.gridColeccionPersonal.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("gridColeccionPersonal.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.gridColeccionPersonal.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("gridColeccionPersonal.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.gridColeccionPersonal.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("gridColeccionPersonal.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
