Imports Infragistics.Win.UltraWinGrid
Partial Class documentoAduanaMult
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnCopiarDocumento_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnCopiarDocumento_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Copiar Documento, utilice para no escribir todo nuevamente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnDer_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnDer_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento adelante", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnIzq_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnIzq_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento atrás", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnEnviarApi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnEnviarApi_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Enviar Documento al SIP", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnAutoasignar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnAutoasignar_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Autoasignar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnIncidencias_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnIncidencias_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Incidencias del Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnRechazar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnRechazar_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rechazar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnCerrar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnCerrar_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnImpresion_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnImpresion_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Imprimir Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnAprobar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnAprobar_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Firmar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnNuevo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnNuevo_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Crear Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim tlbarBtnGrabar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnGrabar_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnBorrarArchivos_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnLocalizarArchivo_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnBuscarDocumento_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnIzquierda_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnDerecha_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim txtReferencia_ToolTipInfo As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "Información Importante", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim MAN_SELECT_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MAN_SELECT", -1)
        Dim NID_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim NOMBRE_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim RECINTO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RECINTO")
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
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EMP_MANIOBRISTAS_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EMP_MANIOBRISTAS", -1)
        Dim NID_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim NOMBRE_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim RECINTO_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RECINTO")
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
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinEditors_1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraWinEditors_2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraWinEditors_3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraWinEditors_4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoAduanaMult))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ARCHIVOS_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ARCHIVOS", -1)
        Dim CODIGO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CODIGO")
        Dim ARCHIVO_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARCHIVO")
        Dim NOMBRE_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DESCRIPCION_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LONGITUD_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LONGITUD")
        Dim CONSTANCIAEXPEDIENTE_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CONSTANCIAEXPEDIENTE")
        Dim TRANSPORTE_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRANSPORTE")
        Dim PREALTA_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PREALTA")
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ColScrollRegion1 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(492)
        Dim ColScrollRegion2 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(-7)
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.lstCodigos = New System.Windows.Forms.ListView
        Me.codigo = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnCopiarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnDer = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIzq = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnEnviarApi = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAutoasignar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.odlgTextFile = New System.Windows.Forms.OpenFileDialog
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.btnBorrarArchivos = New Infragistics.Win.Misc.UltraButton
        Me.btnLocalizarArchivo = New Infragistics.Win.Misc.UltraButton
        Me.btnBuscarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.btnIzquierda = New Infragistics.Win.Misc.UltraButton
        Me.btnDerecha = New Infragistics.Win.Misc.UltraButton
        Me.txtReferencia = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtArchivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.errorProviderSAMM3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpEmpresas = New Infragistics.Win.Misc.UltraGroupBox
        Me.gridEmpresasSeleccionada = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MANSELECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Auxiliar = New VALMELIX.DS_Auxiliar
        Me.gridEmpresas = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.EMPMANIOBRISTASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos
        Me.lblArchivo = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmpresaDestino = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDescripcion = New Infragistics.Win.Misc.UltraLabel
        Me.txtDescripcion = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtDocEntrada = New Infragistics.Win.Misc.UltraLabel
        Me.txtobservacionessupervisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.cmbTipoMovimiento = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.dtpFechaDeInicio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.gridArchivos = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ARCHIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_doctoAduanaMult = New VALMELIX.DS_doctoAduanaMult
        Me.TxtCodigoEntrada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDocEntrada = New Infragistics.Win.Misc.UltraLabel
        Me.lblTipoMovimiento = New Infragistics.Win.Misc.UltraLabel
        Me.lblReferenciaAduana = New Infragistics.Win.Misc.UltraLabel
        Me.txtReferenciaAduana = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblReferencia = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechadeFin = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeFin = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.lblFechadeInicio = New Infragistics.Win.Misc.UltraLabel
        Me.lblEmpresaDestino = New Infragistics.Win.Misc.UltraLabel
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.txtReferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errorProviderSAMM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEmpresas.SuspendLayout()
        CType(Me.gridEmpresasSeleccionada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MANSELECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPMANIOBRISTASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_doctoAduanaMult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCodigoEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeFin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.lstCodigos)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(8, 50)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(507, 77)
        Me.grpEncabezado.TabIndex = 18
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(45, 22)
        Me.lstCodigos.TabIndex = 26
        Me.lstCodigos.UseCompatibleStateImageBehavior = False
        Me.lstCodigos.Visible = False
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 9
        Me.dtpFechaDeCreacion.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 8
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(9, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 25)
        Me.UltraLabel26.TabIndex = 7
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 6
        Me.txtEmisor.Text = "Usuario Ejemplo"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(227, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel27.TabIndex = 5
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(227, 25)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(89, 25)
        Me.UltraLabel28.TabIndex = 2
        Me.UltraLabel28.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(8, 25)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "Codigo"
        '
        'grpBarraDeBotones
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance10
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RoundedSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCopiarDocumento)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIzq)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnEnviarApi)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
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
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(521, 44)
        Me.grpBarraDeBotones.TabIndex = 30
        '
        'tlbarBtnCopiarDocumento
        '
        tlbarBtnCopiarDocumento_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnCopiarDocumento_Appearance.ImageBackground = My.Resources.Resources.editcopy
        tlbarBtnCopiarDocumento_Appearance.ImageBackgroundDisabled = My.Resources.Resources.editcopyDisable
        Me.tlbarBtnCopiarDocumento.Appearance = tlbarBtnCopiarDocumento_Appearance
        Me.tlbarBtnCopiarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnCopiarDocumento.Location = New System.Drawing.Point(295, 5)
        Me.tlbarBtnCopiarDocumento.Name = "tlbarBtnCopiarDocumento"
        Me.tlbarBtnCopiarDocumento.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCopiarDocumento.TabIndex = 41
        tlbarBtnCopiarDocumento_ToolTipInfo.ToolTipText = "Copiar Documento, utilice para no escribir todo nuevamente"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCopiarDocumento, tlbarBtnCopiarDocumento_ToolTipInfo)
        Me.tlbarBtnCopiarDocumento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnCopiarDocumento.Visible = False
        '
        'tlbarBtnDer
        '
        tlbarBtnDer_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnDer_Appearance.ImageBackground = My.Resources.Resources.arrow_right
        tlbarBtnDer_Appearance.ImageBackgroundDisabled = My.Resources.Resources.arrow_rightDisable
        Me.tlbarBtnDer.Appearance = tlbarBtnDer_Appearance
        Me.tlbarBtnDer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnDer.Location = New System.Drawing.Point(416, 12)
        Me.tlbarBtnDer.Name = "tlbarBtnDer"
        Me.tlbarBtnDer.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnDer.TabIndex = 40
        tlbarBtnDer_ToolTipInfo.ToolTipText = "Un documento adelante"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDer, tlbarBtnDer_ToolTipInfo)
        Me.tlbarBtnDer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIzq
        '
        tlbarBtnIzq_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnIzq_Appearance.ImageBackground = My.Resources.Resources.arrow_left
        tlbarBtnIzq_Appearance.ImageBackgroundDisabled = My.Resources.Resources.arrow_leftDisable
        Me.tlbarBtnIzq.Appearance = tlbarBtnIzq_Appearance
        Me.tlbarBtnIzq.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnIzq.Location = New System.Drawing.Point(394, 12)
        Me.tlbarBtnIzq.Name = "tlbarBtnIzq"
        Me.tlbarBtnIzq.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnIzq.TabIndex = 39
        tlbarBtnIzq_ToolTipInfo.ToolTipText = "Un documento atrás"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIzq, tlbarBtnIzq_ToolTipInfo)
        Me.tlbarBtnIzq.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnEnviarApi
        '
        tlbarBtnEnviarApi_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnEnviarApi_Appearance.ImageBackground = My.Resources.Resources.logoapi3d32
        tlbarBtnEnviarApi_Appearance.ImageBackgroundDisabled = My.Resources.Resources.logoapi3d32Disable
        Me.tlbarBtnEnviarApi.Appearance = tlbarBtnEnviarApi_Appearance
        Me.tlbarBtnEnviarApi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnEnviarApi.Location = New System.Drawing.Point(338, 5)
        Me.tlbarBtnEnviarApi.Name = "tlbarBtnEnviarApi"
        Me.tlbarBtnEnviarApi.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnEnviarApi.TabIndex = 35
        tlbarBtnEnviarApi_ToolTipInfo.ToolTipText = "Enviar Documento al SIP"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnEnviarApi, tlbarBtnEnviarApi_ToolTipInfo)
        Me.tlbarBtnEnviarApi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnEnviarApi.Visible = False
        '
        'tlbarBtnAutoasignar
        '
        tlbarBtnAutoasignar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnAutoasignar_Appearance.ImageBackground = My.Resources.Resources.AutoAsignado32
        tlbarBtnAutoasignar_Appearance.ImageBackgroundDisabled = My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = tlbarBtnAutoasignar_Appearance
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(244, 5)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 34
        tlbarBtnAutoasignar_ToolTipInfo.ToolTipText = "Autoasignar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAutoasignar, tlbarBtnAutoasignar_ToolTipInfo)
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        tlbarBtnIncidencias_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnIncidencias_Appearance.ImageBackground = My.Resources.Resources.lists32
        tlbarBtnIncidencias_Appearance.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = tlbarBtnIncidencias_Appearance
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(203, 5)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        tlbarBtnIncidencias_ToolTipInfo.ToolTipText = "Incidencias del Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIncidencias, tlbarBtnIncidencias_ToolTipInfo)
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRechazar
        '
        tlbarBtnRechazar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnRechazar_Appearance.ImageBackground = My.Resources.Resources.Rechazar32
        tlbarBtnRechazar_Appearance.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = tlbarBtnRechazar_Appearance
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(164, 5)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnRechazar.TabIndex = 31
        tlbarBtnRechazar_ToolTipInfo.ToolTipText = "Rechazar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRechazar, tlbarBtnRechazar_ToolTipInfo)
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        tlbarBtnCerrar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnCerrar_Appearance.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = tlbarBtnCerrar_Appearance
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tlbarBtnCerrar.HotTrackAppearance = Appearance3
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(485, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        tlbarBtnCerrar_ToolTipInfo.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, tlbarBtnCerrar_ToolTipInfo)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        tlbarBtnImpresion_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnImpresion_Appearance.ImageBackground = My.Resources.Resources.Imprimir32
        tlbarBtnImpresion_Appearance.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = tlbarBtnImpresion_Appearance
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(83, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        tlbarBtnImpresion_ToolTipInfo.ToolTipText = "Imprimir Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, tlbarBtnImpresion_ToolTipInfo)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAprobar
        '
        tlbarBtnAprobar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnAprobar_Appearance.ImageBackground = My.Resources.Resources.Aprobar32
        tlbarBtnAprobar_Appearance.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = tlbarBtnAprobar_Appearance
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(125, 5)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        tlbarBtnAprobar_ToolTipInfo.ToolTipText = "Firmar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAprobar, tlbarBtnAprobar_ToolTipInfo)
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnNuevo
        '
        tlbarBtnNuevo_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnNuevo_Appearance.ImageBackground = My.Resources.Resources.Nuevo32
        tlbarBtnNuevo_Appearance.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        tlbarBtnNuevo_Appearance.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        tlbarBtnNuevo_Appearance.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = tlbarBtnNuevo_Appearance
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(2, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnNuevo.TabIndex = 27
        tlbarBtnNuevo_ToolTipInfo.ToolTipText = "Crear Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnNuevo, tlbarBtnNuevo_ToolTipInfo)
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        tlbarBtnGrabar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnGrabar_Appearance.ImageBackground = My.Resources.Resources.GuardarA32
        tlbarBtnGrabar_Appearance.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = tlbarBtnGrabar_Appearance
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(41, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        tlbarBtnGrabar_ToolTipInfo.ToolTipText = "Guardar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnGrabar, tlbarBtnGrabar_ToolTipInfo)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tooTipGeneral
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.PowderBlue
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.tooTipGeneral.Appearance = Appearance4
        Me.tooTipGeneral.ContainingControl = Me
        Me.tooTipGeneral.DisplayStyle = Infragistics.Win.ToolTipDisplayStyle.WindowsVista
        '
        'btnBorrarArchivos
        '
        Appearance24.Image = My.Resources.Resources.boton_quitar_16
        Appearance24.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarArchivos.Appearance = Appearance24
        Me.btnBorrarArchivos.Location = New System.Drawing.Point(5, 258)
        Me.btnBorrarArchivos.Name = "btnBorrarArchivos"
        Me.btnBorrarArchivos.Size = New System.Drawing.Size(28, 26)
        Me.btnBorrarArchivos.TabIndex = 31
        btnBorrarArchivos_ToolTipInfo.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_""><span style=""font-weight:bold_x003B_"">Bor" & _
            "rar Archivo</span><br/>- Debe seleccionar primero el archivo de la lista y desp" & _
            "ués clic en el botón.</span><br/>"
        btnBorrarArchivos_ToolTipInfo.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBorrarArchivos, btnBorrarArchivos_ToolTipInfo)
        '
        'btnLocalizarArchivo
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Appearance16.Image = My.Resources.Resources.boton_agregar_16
        Appearance16.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnLocalizarArchivo.Appearance = Appearance16
        Me.btnLocalizarArchivo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnLocalizarArchivo.Location = New System.Drawing.Point(37, 258)
        Me.btnLocalizarArchivo.Name = "btnLocalizarArchivo"
        Me.btnLocalizarArchivo.Size = New System.Drawing.Size(28, 26)
        Me.btnLocalizarArchivo.TabIndex = 17
        btnLocalizarArchivo_ToolTipInfo.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_""><span style=""font-weight:bold_x003B_"">Adj" & _
            "untar Archivo</span><br/>- De clic en el botón, busque y seleccione el archi" & _
            "vo solicitado.<br/></span>"
        btnLocalizarArchivo_ToolTipInfo.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.tooTipGeneral.SetUltraToolTip(Me.btnLocalizarArchivo, btnLocalizarArchivo_ToolTipInfo)
        '
        'btnBuscarDocumento
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarDocumento.Appearance = Appearance12
        Me.btnBuscarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnBuscarDocumento.Enabled = False
        Me.btnBuscarDocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarDocumento.Location = New System.Drawing.Point(470, 22)
        Me.btnBuscarDocumento.Name = "btnBuscarDocumento"
        Me.btnBuscarDocumento.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarDocumento.TabIndex = 43
        btnBuscarDocumento_ToolTipInfo.ToolTipTextFormatted = resources.GetString("UltraToolTipInfo1.ToolTipTextFormatted")
        btnBuscarDocumento_ToolTipInfo.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarDocumento, btnBuscarDocumento_ToolTipInfo)
        '
        'btnIzquierda
        '
        Appearance15.Image = My.Resources.Resources.boton_flecha_izquierda_16
        Appearance15.ImageBackgroundDisabled = My.Resources.Resources.boton_flecha_izquierda_disable16
        Appearance15.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnIzquierda.Appearance = Appearance15
        Me.btnIzquierda.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnIzquierda.Enabled = False
        Me.btnIzquierda.Location = New System.Drawing.Point(223, 66)
        Me.btnIzquierda.Name = "btnIzquierda"
        Me.btnIzquierda.Size = New System.Drawing.Size(45, 25)
        Me.btnIzquierda.TabIndex = 20
        btnIzquierda_ToolTipInfo.ToolTipTextFormatted = "<span style=""font-weight:bold_x003B_"">Quitar Empresas<br/><span style=""font-weight:normal_x003B_"">- Seleccione una empresa " & _
            "De clic para eliminar de la lista de distinatarios.</span></span>"
        btnIzquierda_ToolTipInfo.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.tooTipGeneral.SetUltraToolTip(Me.btnIzquierda, btnIzquierda_ToolTipInfo)
        '
        'btnDerecha
        '
        Appearance11.Image = My.Resources.Resources.boton_flecha_derecha_16
        Appearance11.ImageBackgroundDisabled = My.Resources.Resources.boton_flecha_derecha_disable16
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnDerecha.Appearance = Appearance11
        Me.btnDerecha.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnDerecha.Enabled = False
        Me.btnDerecha.Location = New System.Drawing.Point(223, 38)
        Me.btnDerecha.Name = "btnDerecha"
        Me.btnDerecha.Size = New System.Drawing.Size(45, 25)
        Me.btnDerecha.TabIndex = 19
        btnDerecha_ToolTipInfo.ToolTipTextFormatted = "<span style=""font-weight:bold_x003B_"">Agregar Empresas<br/><span style=""font-weight:normal_x003B_"">- Sel" & _
            "eccione una empresa De clic para anexar a la lista de distinatarios.</span><br/></" & _
            "span>"
        btnDerecha_ToolTipInfo.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.tooTipGeneral.SetUltraToolTip(Me.btnDerecha, btnDerecha_ToolTipInfo)
        '
        'txtReferencia
        '
        Me.txtReferencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferencia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtReferencia.Enabled = False
        Me.txtReferencia.Location = New System.Drawing.Point(116, 73)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(352, 21)
        Me.txtReferencia.TabIndex = 13
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColor2 = System.Drawing.Color.Gold
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        txtReferencia_ToolTipInfo.Appearance = Appearance8
        txtReferencia_ToolTipInfo.ToolTipTextFormatted = resources.GetString("UltraToolTipInfo3.ToolTipTextFormatted")
        txtReferencia_ToolTipInfo.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        txtReferencia_ToolTipInfo.ToolTipTitle = "Información Importante"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtReferencia, txtReferencia_ToolTipInfo)
        Me.txtReferencia.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtArchivo
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtArchivo.Appearance = Appearance13
        Me.txtArchivo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtArchivo.Enabled = False
        Me.txtArchivo.Location = New System.Drawing.Point(116, 261)
        Me.txtArchivo.Name = "txtArchivo"
        Me.txtArchivo.ShowOverflowIndicator = True
        Me.txtArchivo.Size = New System.Drawing.Size(352, 21)
        Me.txtArchivo.TabIndex = 16
        Me.txtArchivo.Text = "Nombre de Archivo"
        '
        'errorProviderSAMM3
        '
        Me.errorProviderSAMM3.ContainerControl = Me
        '
        'grpEmpresas
        '
        Me.grpEmpresas.Controls.Add(Me.btnIzquierda)
        Me.grpEmpresas.Controls.Add(Me.btnDerecha)
        Me.grpEmpresas.Controls.Add(Me.gridEmpresasSeleccionada)
        Me.grpEmpresas.Controls.Add(Me.gridEmpresas)
        Me.grpEmpresas.Location = New System.Drawing.Point(6, 393)
        Me.grpEmpresas.Name = "grpEmpresas"
        Me.grpEmpresas.Size = New System.Drawing.Size(495, 101)
        Me.grpEmpresas.TabIndex = 9
        Me.grpEmpresas.Text = "Seleccione la empresa donde realiza el servicio"
        Me.grpEmpresas.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.XP
        '
        'gridEmpresasSeleccionada
        '
        Me.gridEmpresasSeleccionada.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridEmpresasSeleccionada.DataSource = Me.MANSELECTBindingSource
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridEmpresasSeleccionada.DisplayLayout.Appearance = Appearance17
        NID_Column.Header.VisiblePosition = 0
        NID_Column.Hidden = True
        NOMBRE_Column.Header.VisiblePosition = 1
        NOMBRE_Column.Width = 202
        RECINTO_Column.Header.VisiblePosition = 2
        RECINTO_Column.Hidden = True
        MAN_SELECT_Band_0.Columns.AddRange(New Object() {NID_Column, NOMBRE_Column, RECINTO_Column})
        Me.gridEmpresasSeleccionada.DisplayLayout.BandsSerializer.Add(MAN_SELECT_Band_0)
        Me.gridEmpresasSeleccionada.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridEmpresasSeleccionada.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance39.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.Appearance = Appearance39
        Appearance40.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance40
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance41.BackColor2 = System.Drawing.SystemColors.Control
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.PromptAppearance = Appearance41
        Me.gridEmpresasSeleccionada.DisplayLayout.MaxColScrollRegions = 1
        Me.gridEmpresasSeleccionada.DisplayLayout.MaxRowScrollRegions = 1
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.ActiveCellAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.SystemColors.Highlight
        Appearance43.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.ActiveRowAppearance = Appearance43
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CardAreaAppearance = Appearance44
        Appearance45.BorderColor = System.Drawing.Color.Silver
        Appearance45.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CellAppearance = Appearance45
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CellPadding = 0
        Appearance46.BackColor = System.Drawing.SystemColors.Control
        Appearance46.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance46.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance46.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.GroupByRowAppearance = Appearance46
        Appearance47.TextHAlignAsString = "Left"
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.HeaderAppearance = Appearance47
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.RowAppearance = Appearance48
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.TemplateAddRowAppearance = Appearance49
        Me.gridEmpresasSeleccionada.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridEmpresasSeleccionada.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridEmpresasSeleccionada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridEmpresasSeleccionada.Location = New System.Drawing.Point(274, 23)
        Me.gridEmpresasSeleccionada.Name = "gridEmpresasSeleccionada"
        Me.gridEmpresasSeleccionada.Size = New System.Drawing.Size(212, 73)
        Me.gridEmpresasSeleccionada.TabIndex = 21
        Me.gridEmpresasSeleccionada.Text = "UltraGrid1"
        '
        'MANSELECTBindingSource
        '
        Me.MANSELECTBindingSource.DataMember = "MAN_SELECT"
        Me.MANSELECTBindingSource.DataSource = Me.DS_Auxiliar
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gridEmpresas
        '
        Me.gridEmpresas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridEmpresas.DataSource = Me.EMPMANIOBRISTASBindingSource
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridEmpresas.DisplayLayout.Appearance = Appearance50
        NID_Column1.Header.VisiblePosition = 0
        NID_Column1.Hidden = True
        NOMBRE_Column1.Header.VisiblePosition = 1
        NOMBRE_Column1.Width = 192
        RECINTO_Column1.Header.VisiblePosition = 2
        RECINTO_Column1.Hidden = True
        EMP_MANIOBRISTAS_Band_0.Columns.AddRange(New Object() {NID_Column1, NOMBRE_Column1, RECINTO_Column1})
        Me.gridEmpresas.DisplayLayout.BandsSerializer.Add(EMP_MANIOBRISTAS_Band_0)
        Me.gridEmpresas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridEmpresas.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresas.DisplayLayout.GroupByBox.Appearance = Appearance55
        Appearance56.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresas.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance56
        Me.gridEmpresas.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance57.BackColor2 = System.Drawing.SystemColors.Control
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresas.DisplayLayout.GroupByBox.PromptAppearance = Appearance57
        Me.gridEmpresas.DisplayLayout.MaxColScrollRegions = 1
        Me.gridEmpresas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridEmpresas.DisplayLayout.Override.ActiveCellAppearance = Appearance58
        Appearance59.BackColor = System.Drawing.SystemColors.Highlight
        Appearance59.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridEmpresas.DisplayLayout.Override.ActiveRowAppearance = Appearance59
        Me.gridEmpresas.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridEmpresas.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridEmpresas.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridEmpresas.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridEmpresas.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Me.gridEmpresas.DisplayLayout.Override.CardAreaAppearance = Appearance60
        Appearance61.BorderColor = System.Drawing.Color.Silver
        Appearance61.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridEmpresas.DisplayLayout.Override.CellAppearance = Appearance61
        Me.gridEmpresas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridEmpresas.DisplayLayout.Override.CellPadding = 0
        Appearance62.BackColor = System.Drawing.SystemColors.Control
        Appearance62.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance62.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance62.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresas.DisplayLayout.Override.GroupByRowAppearance = Appearance62
        Appearance63.TextHAlignAsString = "Left"
        Me.gridEmpresas.DisplayLayout.Override.HeaderAppearance = Appearance63
        Me.gridEmpresas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridEmpresas.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Appearance64.BorderColor = System.Drawing.Color.Silver
        Me.gridEmpresas.DisplayLayout.Override.RowAppearance = Appearance64
        Me.gridEmpresas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridEmpresas.DisplayLayout.Override.TemplateAddRowAppearance = Appearance65
        Me.gridEmpresas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridEmpresas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridEmpresas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridEmpresas.Location = New System.Drawing.Point(7, 23)
        Me.gridEmpresas.Name = "gridEmpresas"
        Me.gridEmpresas.Size = New System.Drawing.Size(212, 73)
        Me.gridEmpresas.TabIndex = 18
        Me.gridEmpresas.Text = "UltraGrid1"
        '
        'EMPMANIOBRISTASBindingSource
        '
        Me.EMPMANIOBRISTASBindingSource.DataMember = "EMP_MANIOBRISTAS"
        Me.EMPMANIOBRISTASBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblArchivo
        '
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblArchivo.Appearance = Appearance18
        Me.lblArchivo.AutoSize = True
        Me.lblArchivo.Location = New System.Drawing.Point(70, 263)
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(42, 14)
        Me.lblArchivo.TabIndex = 2
        Me.lblArchivo.Text = "Archivo"
        '
        'txtEmpresaDestino
        '
        Appearance67.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtEmpresaDestino.Appearance = Appearance67
        Me.txtEmpresaDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmpresaDestino.Enabled = False
        Me.txtEmpresaDestino.Location = New System.Drawing.Point(116, 236)
        Me.txtEmpresaDestino.Name = "txtEmpresaDestino"
        Me.txtEmpresaDestino.Size = New System.Drawing.Size(352, 21)
        Me.txtEmpresaDestino.TabIndex = 8
        '
        'lblDescripcion
        '
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblDescripcion.Appearance = Appearance14
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(7, 144)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(63, 14)
        Me.lblDescripcion.TabIndex = 25
        Me.lblDescripcion.Text = "Descripcion"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDescripcion.Location = New System.Drawing.Point(116, 142)
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescripcion.Size = New System.Drawing.Size(352, 45)
        Me.txtDescripcion.TabIndex = 15
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Controls.Add(Me.txtDocEntrada)
        Me.grpCuerpo.Controls.Add(Me.txtobservacionessupervisor)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel1)
        Me.grpCuerpo.Controls.Add(Me.txtEmpresaDestino)
        Me.grpCuerpo.Controls.Add(Me.cmbTipoMovimiento)
        Me.grpCuerpo.Controls.Add(Me.dtpFechaDeInicio)
        Me.grpCuerpo.Controls.Add(Me.gridArchivos)
        Me.grpCuerpo.Controls.Add(Me.TxtCodigoEntrada)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarDocumento)
        Me.grpCuerpo.Controls.Add(Me.lblDocEntrada)
        Me.grpCuerpo.Controls.Add(Me.btnBorrarArchivos)
        Me.grpCuerpo.Controls.Add(Me.lblTipoMovimiento)
        Me.grpCuerpo.Controls.Add(Me.lblReferenciaAduana)
        Me.grpCuerpo.Controls.Add(Me.txtReferenciaAduana)
        Me.grpCuerpo.Controls.Add(Me.lblReferencia)
        Me.grpCuerpo.Controls.Add(Me.txtReferencia)
        Me.grpCuerpo.Controls.Add(Me.lblFechadeFin)
        Me.grpCuerpo.Controls.Add(Me.dtpFechaDeFin)
        Me.grpCuerpo.Controls.Add(Me.lblFechadeInicio)
        Me.grpCuerpo.Controls.Add(Me.txtDescripcion)
        Me.grpCuerpo.Controls.Add(Me.lblDescripcion)
        Me.grpCuerpo.Controls.Add(Me.lblEmpresaDestino)
        Me.grpCuerpo.Controls.Add(Me.btnLocalizarArchivo)
        Me.grpCuerpo.Controls.Add(Me.txtArchivo)
        Me.grpCuerpo.Controls.Add(Me.lblArchivo)
        Me.grpCuerpo.Controls.Add(Me.grpEmpresas)
        Me.grpCuerpo.Location = New System.Drawing.Point(9, 133)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(506, 497)
        Me.grpCuerpo.TabIndex = 23
        Me.grpCuerpo.Text = "Documento"
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'txtDocEntrada
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.txtDocEntrada.Appearance = Appearance36
        Me.txtDocEntrada.AutoSize = True
        Me.txtDocEntrada.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtDocEntrada.Location = New System.Drawing.Point(356, 28)
        Me.txtDocEntrada.Name = "txtDocEntrada"
        Me.txtDocEntrada.Size = New System.Drawing.Size(95, 14)
        Me.txtDocEntrada.TabIndex = 47
        Me.txtDocEntrada.Text = "No Seleccionado"
        '
        'txtobservacionessupervisor
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobservacionessupervisor.Appearance = Appearance20
        Me.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtobservacionessupervisor.Enabled = False
        Me.txtobservacionessupervisor.Location = New System.Drawing.Point(116, 189)
        Me.txtobservacionessupervisor.Multiline = True
        Me.txtobservacionessupervisor.Name = "txtobservacionessupervisor"
        Me.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobservacionessupervisor.Size = New System.Drawing.Size(352, 45)
        Me.txtobservacionessupervisor.TabIndex = 45
        '
        'UltraLabel1
        '
        Appearance79.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = Appearance79
        Me.UltraLabel1.Location = New System.Drawing.Point(7, 191)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(103, 26)
        Me.UltraLabel1.TabIndex = 46
        Me.UltraLabel1.Text = "Comentarios de Supervisor"
        '
        'cmbTipoMovimiento
        '
        Me.cmbTipoMovimiento.AutoComplete = True
        Me.cmbTipoMovimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoMovimiento.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        UltraWinEditors_1.DataValue = CType(1, Decimal)
        UltraWinEditors_1.DisplayText = "Entrada"
        UltraWinEditors_2.DataValue = CType(2, Decimal)
        UltraWinEditors_2.DisplayText = "Salida"
        UltraWinEditors_3.DataValue = CType(3, Decimal)
        UltraWinEditors_3.DisplayText = "Entrada-Salida"
        UltraWinEditors_4.DataValue = "4"
        UltraWinEditors_4.DisplayText = "Salida sin Entrada Registrada"
        Me.cmbTipoMovimiento.Items.AddRange(New Infragistics.Win.ValueListItem() {UltraWinEditors_1, UltraWinEditors_2, UltraWinEditors_3, UltraWinEditors_4})
        Me.cmbTipoMovimiento.LimitToList = True
        Me.cmbTipoMovimiento.Location = New System.Drawing.Point(116, 25)
        Me.cmbTipoMovimiento.Name = "cmbTipoMovimiento"
        Me.cmbTipoMovimiento.ShowOverflowIndicator = True
        Me.cmbTipoMovimiento.Size = New System.Drawing.Size(166, 21)
        Me.cmbTipoMovimiento.TabIndex = 10
        '
        'dtpFechaDeInicio
        '
        Me.dtpFechaDeInicio.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeInicio.Enabled = False
        Me.dtpFechaDeInicio.Location = New System.Drawing.Point(116, 49)
        Me.dtpFechaDeInicio.Name = "dtpFechaDeInicio"
        Me.dtpFechaDeInicio.Size = New System.Drawing.Size(106, 21)
        Me.dtpFechaDeInicio.TabIndex = 11
        Me.dtpFechaDeInicio.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'gridArchivos
        '
        Me.gridArchivos.DataSource = Me.ARCHIVOSBindingSource
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridArchivos.DisplayLayout.AddNewBox.Appearance = Appearance9
        Me.gridArchivos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance35.ImageBackground = CType(resources.GetObject("Appearance9.ImageBackground"), System.Drawing.Image)
        Appearance35.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance35.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance35.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance35
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance2.BackColor = System.Drawing.Color.White
        Me.gridArchivos.DisplayLayout.Appearance = Appearance2
        CODIGO_Column.Header.VisiblePosition = 0
        CODIGO_Column.Hidden = True
        ARCHIVO_Column.Header.VisiblePosition = 1
        ARCHIVO_Column.Hidden = True
        Appearance69.FontData.SizeInPoints = 8.0!
        NOMBRE_Column2.Header.Appearance = Appearance69
        NOMBRE_Column2.Header.Caption = "Nombre Archivo"
        NOMBRE_Column2.Header.VisiblePosition = 2
        NOMBRE_Column2.Width = 251
        Appearance27.FontData.SizeInPoints = 8.0!
        DESCRIPCION_Column.Header.Appearance = Appearance27
        DESCRIPCION_Column.Header.Caption = "Descripción"
        DESCRIPCION_Column.Header.VisiblePosition = 3
        DESCRIPCION_Column.Width = 303
        LONGITUD_Column.Header.VisiblePosition = 4
        LONGITUD_Column.Hidden = True
        CONSTANCIAEXPEDIENTE_Column.Header.VisiblePosition = 5
        CONSTANCIAEXPEDIENTE_Column.Hidden = True
        TRANSPORTE_Column.Header.VisiblePosition = 6
        TRANSPORTE_Column.Hidden = True
        PREALTA_Column.Header.VisiblePosition = 7
        PREALTA_Column.Hidden = True
        ARCHIVOS_Band_0.Columns.AddRange(New Object() {CODIGO_Column, ARCHIVO_Column, NOMBRE_Column2, DESCRIPCION_Column, LONGITUD_Column, CONSTANCIAEXPEDIENTE_Column, TRANSPORTE_Column, PREALTA_Column})
        Me.gridArchivos.DisplayLayout.BandsSerializer.Add(ARCHIVOS_Band_0)
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance70.FontData.Name = "Arial"
        Appearance70.FontData.SizeInPoints = 8.0!
        Appearance70.ForeColor = System.Drawing.Color.White
        Appearance70.TextHAlignAsString = "Right"
        Me.gridArchivos.DisplayLayout.CaptionAppearance = Appearance70
        Me.gridArchivos.DisplayLayout.ColScrollRegions.Add(ColScrollRegion1)
        Me.gridArchivos.DisplayLayout.ColScrollRegions.Add(ColScrollRegion2)
        Me.gridArchivos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance71.FontData.BoldAsString = "True"
        Appearance71.FontData.Name = "Trebuchet MS"
        Appearance71.FontData.SizeInPoints = 10.0!
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance71.ImageBackground = CType(resources.GetObject("Appearance14.ImageBackground"), System.Drawing.Image)
        Appearance71.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance71.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.GroupByBox.Appearance = Appearance71
        Me.gridArchivos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.MaxColScrollRegions = 1
        Me.gridArchivos.DisplayLayout.MaxRowScrollRegions = 1
        Me.gridArchivos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridArchivos.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.gridArchivos.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.gridArchivos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridArchivos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridArchivos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Me.gridArchivos.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance6.BorderColor = System.Drawing.Color.Transparent
        Appearance6.FontData.Name = "Verdana"
        Me.gridArchivos.DisplayLayout.Override.CellAppearance = Appearance6
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance1.ImageBackground = CType(resources.GetObject("Appearance17.ImageBackground"), System.Drawing.Image)
        Appearance1.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance1.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.Override.CellButtonAppearance = Appearance1
        Me.gridArchivos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance88.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridArchivos.DisplayLayout.Override.FilterCellAppearance = Appearance88
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance7.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridArchivos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance7
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.gridArchivos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance25
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance68.FontData.BoldAsString = "True"
        Appearance68.FontData.Name = "Trebuchet MS"
        Appearance68.FontData.SizeInPoints = 10.0!
        Appearance68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance68.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance68.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance68.TextHAlignAsString = "Left"
        Appearance68.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridArchivos.DisplayLayout.Override.HeaderAppearance = Appearance68
        Me.gridArchivos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridArchivos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance72.BorderColor = System.Drawing.Color.Transparent
        Me.gridArchivos.DisplayLayout.Override.RowAppearance = Appearance72
        Appearance19.BackColor = System.Drawing.Color.White
        Me.gridArchivos.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance23.BorderColor = System.Drawing.Color.Transparent
        Appearance23.ForeColor = System.Drawing.Color.Black
        Me.gridArchivos.DisplayLayout.Override.SelectedCellAppearance = Appearance23
        Appearance26.BorderColor = System.Drawing.Color.Transparent
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance25.ImageBackground"), System.Drawing.Image)
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance26.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.Override.SelectedRowAppearance = Appearance26
        Appearance37.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance37.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance37
        Appearance28.ImageBackground = CType(resources.GetObject("Appearance27.ImageBackground"), System.Drawing.Image)
        Appearance28.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance28
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance28.ImageBackground"), System.Drawing.Image)
        Appearance29.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance29.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance29
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance30
        Appearance31.ImageBackground = CType(resources.GetObject("Appearance30.ImageBackground"), System.Drawing.Image)
        Appearance31.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance31.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance31
        Me.gridArchivos.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.gridArchivos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridArchivos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridArchivos.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridArchivos.Location = New System.Drawing.Point(7, 286)
        Me.gridArchivos.Name = "gridArchivos"
        Me.gridArchivos.Size = New System.Drawing.Size(494, 103)
        Me.gridArchivos.TabIndex = 37
        Me.gridArchivos.Text = "Relación de Archivos Anexos"
        Me.gridArchivos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ARCHIVOSBindingSource
        '
        Me.ARCHIVOSBindingSource.DataMember = "ARCHIVOS"
        Me.ARCHIVOSBindingSource.DataSource = Me.DS_doctoAduanaMult
        '
        'DS_doctoAduanaMult
        '
        Me.DS_doctoAduanaMult.DataSetName = "DS_doctoAduanaMult"
        Me.DS_doctoAduanaMult.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TxtCodigoEntrada
        '
        Me.TxtCodigoEntrada.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCodigoEntrada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.TxtCodigoEntrada.Enabled = False
        Me.TxtCodigoEntrada.Location = New System.Drawing.Point(254, 25)
        Me.TxtCodigoEntrada.Name = "TxtCodigoEntrada"
        Me.TxtCodigoEntrada.Size = New System.Drawing.Size(28, 21)
        Me.TxtCodigoEntrada.TabIndex = 44
        Me.TxtCodigoEntrada.Text = "ULTRATEXTEDITOR2"
        Me.TxtCodigoEntrada.Visible = False
        '
        'lblDocEntrada
        '
        Appearance74.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblDocEntrada.Appearance = Appearance74
        Me.lblDocEntrada.AutoSize = True
        Me.lblDocEntrada.Location = New System.Drawing.Point(282, 28)
        Me.lblDocEntrada.Name = "lblDocEntrada"
        Me.lblDocEntrada.Size = New System.Drawing.Size(70, 14)
        Me.lblDocEntrada.TabIndex = 41
        Me.lblDocEntrada.Text = "Doc. Entrada"
        '
        'lblTipoMovimiento
        '
        Appearance38.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblTipoMovimiento.Appearance = Appearance38
        Me.lblTipoMovimiento.AutoSize = True
        Me.lblTipoMovimiento.Location = New System.Drawing.Point(7, 28)
        Me.lblTipoMovimiento.Name = "lblTipoMovimiento"
        Me.lblTipoMovimiento.Size = New System.Drawing.Size(103, 14)
        Me.lblTipoMovimiento.TabIndex = 35
        Me.lblTipoMovimiento.Text = "Tipo de Movimiento"
        '
        'lblReferenciaAduana
        '
        Appearance81.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblReferenciaAduana.Appearance = Appearance81
        Me.lblReferenciaAduana.AutoSize = True
        Me.lblReferenciaAduana.Location = New System.Drawing.Point(7, 100)
        Me.lblReferenciaAduana.Name = "lblReferenciaAduana"
        Me.lblReferenciaAduana.Size = New System.Drawing.Size(101, 14)
        Me.lblReferenciaAduana.TabIndex = 34
        Me.lblReferenciaAduana.Text = "Referencia Aduana"
        '
        'txtReferenciaAduana
        '
        Me.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtReferenciaAduana.Enabled = False
        Me.txtReferenciaAduana.Location = New System.Drawing.Point(116, 96)
        Me.txtReferenciaAduana.Multiline = True
        Me.txtReferenciaAduana.Name = "txtReferenciaAduana"
        Me.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferenciaAduana.Size = New System.Drawing.Size(352, 46)
        Me.txtReferenciaAduana.TabIndex = 14
        '
        'lblReferencia
        '
        Appearance83.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblReferencia.Appearance = Appearance83
        Me.lblReferencia.Location = New System.Drawing.Point(7, 71)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(91, 28)
        Me.lblReferencia.TabIndex = 32
        Me.lblReferencia.Text = "Referencia para Identificación"
        '
        'lblFechadeFin
        '
        Appearance85.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechadeFin.Appearance = Appearance85
        Me.lblFechadeFin.AutoSize = True
        Me.lblFechadeFin.Location = New System.Drawing.Point(227, 52)
        Me.lblFechadeFin.Name = "lblFechadeFin"
        Me.lblFechadeFin.Size = New System.Drawing.Size(91, 14)
        Me.lblFechadeFin.TabIndex = 30
        Me.lblFechadeFin.Text = "Fin de Operación"
        '
        'dtpFechaDeFin
        '
        Me.dtpFechaDeFin.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeFin.Enabled = False
        Me.dtpFechaDeFin.Location = New System.Drawing.Point(326, 49)
        Me.dtpFechaDeFin.Name = "dtpFechaDeFin"
        Me.dtpFechaDeFin.Size = New System.Drawing.Size(113, 21)
        Me.dtpFechaDeFin.TabIndex = 12
        Me.dtpFechaDeFin.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'lblFechadeInicio
        '
        Appearance87.BackColor = System.Drawing.Color.Transparent
        Appearance87.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechadeInicio.Appearance = Appearance87
        Me.lblFechadeInicio.AutoSize = True
        Me.lblFechadeInicio.Location = New System.Drawing.Point(7, 52)
        Me.lblFechadeInicio.Name = "lblFechadeInicio"
        Me.lblFechadeInicio.Size = New System.Drawing.Size(81, 14)
        Me.lblFechadeInicio.TabIndex = 28
        Me.lblFechadeInicio.Text = "Fecha de Inicio"
        '
        'lblEmpresaDestino
        '
        Appearance84.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblEmpresaDestino.Appearance = Appearance84
        Me.lblEmpresaDestino.AutoSize = True
        Me.lblEmpresaDestino.Location = New System.Drawing.Point(7, 239)
        Me.lblEmpresaDestino.Name = "lblEmpresaDestino"
        Me.lblEmpresaDestino.Size = New System.Drawing.Size(91, 14)
        Me.lblEmpresaDestino.TabIndex = 24
        Me.lblEmpresaDestino.Text = "Empresa Destino"
        '
        'documentoAduanaMult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(521, 631)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(531, 667)
        Me.Name = "documentoAduanaMult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documento"
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.txtReferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errorProviderSAMM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEmpresas.ResumeLayout(False)
        CType(Me.gridEmpresasSeleccionada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MANSELECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPMANIOBRISTASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo.ResumeLayout(False)
        Me.grpCuerpo.PerformLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_doctoAduanaMult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCodigoEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeFin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
