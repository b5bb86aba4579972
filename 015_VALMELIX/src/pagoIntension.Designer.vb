Partial Class pagoIntension
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Re-Calcular de Servicio", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MERCANCIA_EDOCTA", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id_edoCuenta")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_servicio")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("observaciones")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("neto")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("subtotal")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("iva")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("total")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("interes_1")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("interes_2")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("interes_3")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("descuento_1")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("descuento_2")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("descuento_3")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("importe_1")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("importe_2")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("importe_3")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tarifa")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_calculo")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("fecha_tarifa")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("vid")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("vid_exportacion")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("buque")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nombre_buque", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.None, False)
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_maniobra")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("puerto")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id_mcia")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("naviera")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ag_aduanal")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cliente_facturar")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rfc_cliente")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("f_zarpe")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("h_zarpe")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("f_entrega")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("h_entrega")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("marca")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("desc_mcia")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("embalaje")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptda_mcia")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cantidad")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("peso")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptda_cont")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("num_cont")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sello")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estado")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("capacidad")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cantidad_real")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("peso_real")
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
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Forma de Pago, seleccione su Tipo de Pago", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ToolTipInfo18 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Recinto Fiscal", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Forma de Pago, seleccione su Tipo de Pago", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Tipo de Servicio", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab33 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab34 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Dirección del Cliente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Codigo Postal del Cliente (Númerico)", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Ciudad del Cliente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Crear Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Autoasignar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Incidencias del Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rechazar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Imprimir Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo14 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Firmar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.tabBloque = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.tlbarBtnCalcular = New Infragistics.Win.Misc.UltraButton
        Me.btnAsignarCliente = New Infragistics.Win.Misc.UltraButton
        Me.gridMercancia = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MERCANCIAEDOCTABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_edoCtaCobro = New VALMELIX.DS_edoCtaCobro
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnLocalizarArchivo = New Infragistics.Win.Misc.UltraButton
        Me.txtArchivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblAnexodeArchivo = New Infragistics.Win.Misc.UltraLabel
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.cmbReferenciaBancaria = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblBarCode = New System.Windows.Forms.Label
        Me.lblNombreAgenteAduanal = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarAduanal = New Infragistics.Win.Misc.UltraButton
        Me.txtIdAgenteAduanal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblAgenteAduanal = New Infragistics.Win.Misc.UltraLabel
        Me.lblNombreNaviera = New Infragistics.Win.Misc.UltraLabel
        Me.lblCliente = New Infragistics.Win.Misc.UltraLabel
        Me.txtNombreCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarCliente = New Infragistics.Win.Misc.UltraButton
        Me.txtRfcCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmbRecintoFiscal = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblRecintoFiscal = New Infragistics.Win.Misc.UltraLabel
        Me.cmbFormaDePago = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblTipoDePago = New Infragistics.Win.Misc.UltraLabel
        Me.cmbTipoDeServicio = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblReferenciaDePago = New Infragistics.Win.Misc.UltraLabel
        Me.grpCuerpo2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.txtTotal = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblTotal = New Infragistics.Win.Misc.UltraLabel
        Me.txtIva = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblIva = New Infragistics.Win.Misc.UltraLabel
        Me.txtSubtotal = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblSubtotal = New Infragistics.Win.Misc.UltraLabel
        Me.txtInteres = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblInteres = New Infragistics.Win.Misc.UltraLabel
        Me.txtDescuento = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblDescuento = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarNaviera = New Infragistics.Win.Misc.UltraButton
        Me.dtpFechaVigencia = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtIdNaviera = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblComentarios = New Infragistics.Win.Misc.UltraLabel
        Me.txtComentarios = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFechaVigencia = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaCalculo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.lblFechaCalculo = New Infragistics.Win.Misc.UltraLabel
        Me.txtNeto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblNeto = New Infragistics.Win.Misc.UltraLabel
        Me.lblNaviera = New Infragistics.Win.Misc.UltraLabel
        Me.lblTipoDeServicio = New Infragistics.Win.Misc.UltraLabel
        Me.txtDireccion = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtCp = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtCiudad = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnAutoasignar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.errorProviderPI = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.odlgTextFile = New System.Windows.Forms.OpenFileDialog
        Me.tabBloque.SuspendLayout()
        CType(Me.gridMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MERCANCIAEDOCTABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_edoCtaCobro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.cmbReferenciaBancaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdAgenteAduanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRfcCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecintoFiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFormaDePago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoDeServicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo2.SuspendLayout()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInteres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaVigencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdNaviera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaCalculo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.errorProviderPI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabBloque
        '
        Me.tabBloque.Controls.Add(Me.tlbarBtnCalcular)
        Me.tabBloque.Controls.Add(Me.btnAsignarCliente)
        Me.tabBloque.Controls.Add(Me.gridMercancia)
        Me.tabBloque.Location = New System.Drawing.Point(1, 22)
        Me.tabBloque.Name = "tabBloque"
        Me.tabBloque.Size = New System.Drawing.Size(506, 115)
        '
        'tlbarBtnCalcular
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance34.ImageBackground = My.Resources.Resources.HD22_32
        Me.tlbarBtnCalcular.Appearance = Appearance34
        Me.tlbarBtnCalcular.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnCalcular.Location = New System.Drawing.Point(3, 3)
        Me.tlbarBtnCalcular.Name = "tlbarBtnCalcular"
        Me.tlbarBtnCalcular.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnCalcular.TabIndex = 0
        ToolTipInfo15.ToolTipText = "Re-Calcular de Servicio"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCalcular, ToolTipInfo15)
        Me.tlbarBtnCalcular.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnAsignarCliente
        '
        Me.btnAsignarCliente.Location = New System.Drawing.Point(3, 41)
        Me.btnAsignarCliente.Name = "btnAsignarCliente"
        Me.btnAsignarCliente.Size = New System.Drawing.Size(32, 32)
        Me.btnAsignarCliente.TabIndex = 1
        Me.btnAsignarCliente.Text = "Cte"
        '
        'gridMercancia
        '
        Me.gridMercancia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
                    Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.gridMercancia.DataSource = Me.MERCANCIAEDOCTABindingSource
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridMercancia.DisplayLayout.Appearance = Appearance47
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn25.Header.VisiblePosition = 1
        UltraGridColumn25.Hidden = True
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn36.Header.VisiblePosition = 2
        UltraGridColumn36.Hidden = True
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn2.Format = "###,###,##.00"
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn3.Format = "###,###,##.00"
        UltraGridColumn3.Header.VisiblePosition = 4
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn4.Format = "###,###,##.00"
        UltraGridColumn4.Header.VisiblePosition = 5
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn5.Format = "###,###,##.00"
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.Format = "###,###,##.00"
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.Format = "###,###,##.00"
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.Format = "###,###,##.00"
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.Format = "###,###,##.00"
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.Format = "###,###,##.00"
        UltraGridColumn10.Header.VisiblePosition = 11
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.Format = "###,###,##.00"
        UltraGridColumn11.Header.VisiblePosition = 12
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.Format = "###,###,##.00"
        UltraGridColumn12.Header.VisiblePosition = 13
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.Format = "###,###,##.00"
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.Format = "###,###,##.00"
        UltraGridColumn14.Header.VisiblePosition = 15
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.Header.VisiblePosition = 16
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.Header.VisiblePosition = 17
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.Header.VisiblePosition = 18
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn18.Header.VisiblePosition = 19
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.Header.VisiblePosition = 20
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn20.Header.VisiblePosition = 21
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn21.Header.VisiblePosition = 22
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn22.Header.VisiblePosition = 23
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn23.Header.VisiblePosition = 24
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn24.Header.VisiblePosition = 25
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn26.Header.VisiblePosition = 26
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn27.Header.VisiblePosition = 27
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 28
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 29
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn30.Header.VisiblePosition = 30
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn31.Header.VisiblePosition = 31
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn32.Header.VisiblePosition = 32
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn33.Header.VisiblePosition = 33
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn34.Header.VisiblePosition = 34
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn35.Header.VisiblePosition = 35
        UltraGridColumn35.Hidden = True
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn37.Hidden = True
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Format = "###,###,##0.00"
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn40.Format = "###,###,##0.00"
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn47.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn25, UltraGridColumn36, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47})
        Me.gridMercancia.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridMercancia.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridMercancia.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance56.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance56.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance56.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercancia.DisplayLayout.GroupByBox.Appearance = Appearance56
        Appearance57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercancia.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance57
        Me.gridMercancia.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance58.BackColor2 = System.Drawing.SystemColors.Control
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance58.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercancia.DisplayLayout.GroupByBox.PromptAppearance = Appearance58
        Me.gridMercancia.DisplayLayout.MaxColScrollRegions = 1
        Me.gridMercancia.DisplayLayout.MaxRowScrollRegions = 1
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridMercancia.DisplayLayout.Override.ActiveCellAppearance = Appearance59
        Appearance60.BackColor = System.Drawing.SystemColors.Highlight
        Appearance60.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridMercancia.DisplayLayout.Override.ActiveRowAppearance = Appearance60
        Me.gridMercancia.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.gridMercancia.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridMercancia.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridMercancia.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridMercancia.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Me.gridMercancia.DisplayLayout.Override.CardAreaAppearance = Appearance61
        Appearance62.BorderColor = System.Drawing.Color.Silver
        Appearance62.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridMercancia.DisplayLayout.Override.CellAppearance = Appearance62
        Me.gridMercancia.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridMercancia.DisplayLayout.Override.CellPadding = 0
        Appearance63.BackColor = System.Drawing.SystemColors.Control
        Appearance63.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance63.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance63.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercancia.DisplayLayout.Override.GroupByRowAppearance = Appearance63
        Appearance64.TextHAlignAsString = "Left"
        Me.gridMercancia.DisplayLayout.Override.HeaderAppearance = Appearance64
        Me.gridMercancia.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridMercancia.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.BorderColor = System.Drawing.Color.Silver
        Me.gridMercancia.DisplayLayout.Override.RowAppearance = Appearance65
        Me.gridMercancia.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance66.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridMercancia.DisplayLayout.Override.TemplateAddRowAppearance = Appearance66
        Me.gridMercancia.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.gridMercancia.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridMercancia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridMercancia.Location = New System.Drawing.Point(38, 10)
        Me.gridMercancia.Name = "gridMercancia"
        Me.gridMercancia.Size = New System.Drawing.Size(463, 102)
        Me.gridMercancia.TabIndex = 1
        '
        'MERCANCIAEDOCTABindingSource
        '
        Me.MERCANCIAEDOCTABindingSource.DataMember = "MERCANCIA_EDOCTA"
        Me.MERCANCIAEDOCTABindingSource.DataSource = Me.DS_edoCtaCobro
        '
        'DS_edoCtaCobro
        '
        Me.DS_edoCtaCobro.DataSetName = "DS_edoCtaCobro"
        Me.DS_edoCtaCobro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.btnLocalizarArchivo)
        Me.UltraTabPageControl4.Controls.Add(Me.txtArchivo)
        Me.UltraTabPageControl4.Controls.Add(Me.lblAnexodeArchivo)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(506, 115)
        '
        'btnLocalizarArchivo
        '
        Me.btnLocalizarArchivo.Location = New System.Drawing.Point(389, 35)
        Me.btnLocalizarArchivo.Name = "btnLocalizarArchivo"
        Me.btnLocalizarArchivo.Size = New System.Drawing.Size(97, 25)
        Me.btnLocalizarArchivo.TabIndex = 17
        Me.btnLocalizarArchivo.Text = "Buscar Archivo"
        '
        'txtArchivo
        '
        Me.txtArchivo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtArchivo.Location = New System.Drawing.Point(80, 39)
        Me.txtArchivo.Name = "txtArchivo"
        Me.txtArchivo.Size = New System.Drawing.Size(303, 21)
        Me.txtArchivo.TabIndex = 16
        '
        'lblAnexodeArchivo
        '
        Me.lblAnexodeArchivo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance35.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblAnexodeArchivo.Appearance = Appearance35
        Me.lblAnexodeArchivo.Location = New System.Drawing.Point(12, 39)
        Me.lblAnexodeArchivo.Name = "lblAnexodeArchivo"
        Me.lblAnexodeArchivo.Size = New System.Drawing.Size(117, 18)
        Me.lblAnexodeArchivo.TabIndex = 15
        Me.lblAnexodeArchivo.Text = "Documento :"
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(6, 45)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(515, 80)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 3
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 5
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(9, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 25)
        Me.UltraLabel26.TabIndex = 4
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 7
        Me.txtEmisor.Text = "Usuario Ejemplo"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraLabel27.Location = New System.Drawing.Point(227, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel27.TabIndex = 6
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        'grpCuerpo
        '
        Me.grpCuerpo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo.Controls.Add(Me.cmbReferenciaBancaria)
        Me.grpCuerpo.Controls.Add(Me.lblBarCode)
        Me.grpCuerpo.Controls.Add(Me.lblNombreAgenteAduanal)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarAduanal)
        Me.grpCuerpo.Controls.Add(Me.txtIdAgenteAduanal)
        Me.grpCuerpo.Controls.Add(Me.lblAgenteAduanal)
        Me.grpCuerpo.Controls.Add(Me.lblNombreNaviera)
        Me.grpCuerpo.Controls.Add(Me.lblCliente)
        Me.grpCuerpo.Controls.Add(Me.txtNombreCliente)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarCliente)
        Me.grpCuerpo.Controls.Add(Me.txtRfcCliente)
        Me.grpCuerpo.Controls.Add(Me.cmbRecintoFiscal)
        Me.grpCuerpo.Controls.Add(Me.lblRecintoFiscal)
        Me.grpCuerpo.Controls.Add(Me.cmbFormaDePago)
        Me.grpCuerpo.Controls.Add(Me.lblTipoDePago)
        Me.grpCuerpo.Controls.Add(Me.cmbTipoDeServicio)
        Me.grpCuerpo.Controls.Add(Me.lblReferenciaDePago)
        Me.grpCuerpo.Controls.Add(Me.grpCuerpo2)
        Me.grpCuerpo.Controls.Add(Me.txtTotal)
        Me.grpCuerpo.Controls.Add(Me.lblTotal)
        Me.grpCuerpo.Controls.Add(Me.txtIva)
        Me.grpCuerpo.Controls.Add(Me.lblIva)
        Me.grpCuerpo.Controls.Add(Me.txtSubtotal)
        Me.grpCuerpo.Controls.Add(Me.lblSubtotal)
        Me.grpCuerpo.Controls.Add(Me.txtInteres)
        Me.grpCuerpo.Controls.Add(Me.lblInteres)
        Me.grpCuerpo.Controls.Add(Me.txtDescuento)
        Me.grpCuerpo.Controls.Add(Me.lblDescuento)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarNaviera)
        Me.grpCuerpo.Controls.Add(Me.dtpFechaVigencia)
        Me.grpCuerpo.Controls.Add(Me.txtIdNaviera)
        Me.grpCuerpo.Controls.Add(Me.lblComentarios)
        Me.grpCuerpo.Controls.Add(Me.txtComentarios)
        Me.grpCuerpo.Controls.Add(Me.lblFechaVigencia)
        Me.grpCuerpo.Controls.Add(Me.dtpFechaCalculo)
        Me.grpCuerpo.Controls.Add(Me.lblFechaCalculo)
        Me.grpCuerpo.Controls.Add(Me.txtNeto)
        Me.grpCuerpo.Controls.Add(Me.lblNeto)
        Me.grpCuerpo.Controls.Add(Me.lblNaviera)
        Me.grpCuerpo.Controls.Add(Me.lblTipoDeServicio)
        Me.grpCuerpo.Controls.Add(Me.txtDireccion)
        Me.grpCuerpo.Controls.Add(Me.txtCp)
        Me.grpCuerpo.Controls.Add(Me.txtCiudad)
        Me.grpCuerpo.Controls.Add(Me.txtCliente)
        Me.grpCuerpo.Location = New System.Drawing.Point(4, 128)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(517, 495)
        Me.grpCuerpo.TabIndex = 2
        Me.grpCuerpo.Text = "Documento de Incidencia de Pago"
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'cmbReferenciaBancaria
        '
        Me.cmbReferenciaBancaria.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance3.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbReferenciaBancaria.Appearance = Appearance3
        Me.cmbReferenciaBancaria.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem9.DataValue = "65500132135"
        ValueListItem9.DisplayText = "Santander Serfin"
        ValueListItem10.DataValue = "00134697340"
        ValueListItem10.DisplayText = "Bbva Bancomer"
        ValueListItem11.DataValue = "5506345980"
        ValueListItem11.DisplayText = "ScotiaBank"
        ValueListItem5.DataValue = "6536124"
        ValueListItem5.DisplayText = "Banamex"
        Me.cmbReferenciaBancaria.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem5})
        Me.cmbReferenciaBancaria.Location = New System.Drawing.Point(162, 183)
        Me.cmbReferenciaBancaria.Name = "cmbReferenciaBancaria"
        Me.cmbReferenciaBancaria.Size = New System.Drawing.Size(302, 21)
        Me.cmbReferenciaBancaria.TabIndex = 48
        Me.cmbReferenciaBancaria.Text = "REFERENCIA BANCARIA"
        ToolTipInfo12.ToolTipText = "Forma de Pago, seleccione su Tipo de Pago"
        Me.tooTipGeneral.SetUltraToolTip(Me.cmbReferenciaBancaria, ToolTipInfo12)
        '
        'lblBarCode
        '
        Me.lblBarCode.BackColor = System.Drawing.Color.Transparent
        Me.lblBarCode.Location = New System.Drawing.Point(393, 440)
        Me.lblBarCode.Name = "lblBarCode"
        Me.lblBarCode.Size = New System.Drawing.Size(115, 40)
        Me.lblBarCode.TabIndex = 47
        Me.lblBarCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBarCode.Visible = False
        '
        'lblNombreAgenteAduanal
        '
        Me.lblNombreAgenteAduanal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.lblNombreAgenteAduanal.Appearance = Appearance8
        Me.lblNombreAgenteAduanal.Location = New System.Drawing.Point(161, 114)
        Me.lblNombreAgenteAduanal.Name = "lblNombreAgenteAduanal"
        Me.lblNombreAgenteAduanal.Size = New System.Drawing.Size(302, 18)
        Me.lblNombreAgenteAduanal.TabIndex = 46
        Me.lblNombreAgenteAduanal.Text = "SIN AGENTE ADUANAL"
        '
        'btnBuscarAduanal
        '
        Me.btnBuscarAduanal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBuscarAduanal.Location = New System.Drawing.Point(470, 110)
        Me.btnBuscarAduanal.Name = "btnBuscarAduanal"
        Me.btnBuscarAduanal.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarAduanal.TabIndex = 45
        Me.btnBuscarAduanal.Text = "?"
        Me.btnBuscarAduanal.Visible = False
        '
        'txtIdAgenteAduanal
        '
        Me.txtIdAgenteAduanal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtIdAgenteAduanal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdAgenteAduanal.Location = New System.Drawing.Point(161, 112)
        Me.txtIdAgenteAduanal.Name = "txtIdAgenteAduanal"
        Me.txtIdAgenteAduanal.Size = New System.Drawing.Size(32, 21)
        Me.txtIdAgenteAduanal.TabIndex = 44
        Me.txtIdAgenteAduanal.Text = "IdAgenteAduanal"
        Me.txtIdAgenteAduanal.Visible = False
        '
        'lblAgenteAduanal
        '
        Me.lblAgenteAduanal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblAgenteAduanal.Appearance = Appearance9
        Me.lblAgenteAduanal.Location = New System.Drawing.Point(19, 114)
        Me.lblAgenteAduanal.Name = "lblAgenteAduanal"
        Me.lblAgenteAduanal.Size = New System.Drawing.Size(117, 18)
        Me.lblAgenteAduanal.TabIndex = 43
        Me.lblAgenteAduanal.Text = "Agente Aduanal"
        '
        'lblNombreNaviera
        '
        Me.lblNombreNaviera.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.ForeColorDisabled = System.Drawing.Color.Black
        Me.lblNombreNaviera.Appearance = Appearance15
        Me.lblNombreNaviera.Location = New System.Drawing.Point(161, 88)
        Me.lblNombreNaviera.Name = "lblNombreNaviera"
        Me.lblNombreNaviera.Size = New System.Drawing.Size(302, 18)
        Me.lblNombreNaviera.TabIndex = 41
        Me.lblNombreNaviera.Text = "SIN NAVIERA"
        '
        'lblCliente
        '
        Me.lblCliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCliente.Appearance = Appearance16
        Me.lblCliente.Location = New System.Drawing.Point(19, 137)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(117, 18)
        Me.lblCliente.TabIndex = 40
        Me.lblCliente.Text = "Cliente a Facturar"
        '
        'txtNombreCliente
        '
        Me.txtNombreCliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance17.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNombreCliente.Appearance = Appearance17
        Me.txtNombreCliente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreCliente.Location = New System.Drawing.Point(262, 135)
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.Size = New System.Drawing.Size(202, 21)
        Me.txtNombreCliente.TabIndex = 38
        Me.txtNombreCliente.Text = "Cliente"
        '
        'btnBuscarCliente
        '
        Me.btnBuscarCliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBuscarCliente.Location = New System.Drawing.Point(470, 135)
        Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.btnBuscarCliente.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarCliente.TabIndex = 39
        Me.btnBuscarCliente.Text = "?"
        '
        'txtRfcCliente
        '
        Me.txtRfcCliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance18.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtRfcCliente.Appearance = Appearance18
        Me.txtRfcCliente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRfcCliente.Location = New System.Drawing.Point(161, 135)
        Me.txtRfcCliente.Name = "txtRfcCliente"
        Me.txtRfcCliente.Size = New System.Drawing.Size(100, 21)
        Me.txtRfcCliente.TabIndex = 37
        Me.txtRfcCliente.Text = "RFC"
        '
        'cmbRecintoFiscal
        '
        Me.cmbRecintoFiscal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance19.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbRecintoFiscal.Appearance = Appearance19
        Me.cmbRecintoFiscal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRecintoFiscal.Enabled = False
        ValueListItem15.DataValue = "63"
        ValueListItem15.DisplayText = "Recinto Ejemplo Uno"
        Me.cmbRecintoFiscal.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem15})
        Me.cmbRecintoFiscal.Location = New System.Drawing.Point(161, 19)
        Me.cmbRecintoFiscal.Name = "cmbRecintoFiscal"
        Me.cmbRecintoFiscal.Size = New System.Drawing.Size(302, 21)
        Me.cmbRecintoFiscal.TabIndex = 1
        Me.cmbRecintoFiscal.Text = "Recinto Fiscal"
        ToolTipInfo18.ToolTipText = "Recinto Fiscal"
        Me.tooTipGeneral.SetUltraToolTip(Me.cmbRecintoFiscal, ToolTipInfo18)
        '
        'lblRecintoFiscal
        '
        Me.lblRecintoFiscal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblRecintoFiscal.Appearance = Appearance10
        Me.lblRecintoFiscal.Location = New System.Drawing.Point(19, 24)
        Me.lblRecintoFiscal.Name = "lblRecintoFiscal"
        Me.lblRecintoFiscal.Size = New System.Drawing.Size(117, 18)
        Me.lblRecintoFiscal.TabIndex = 0
        Me.lblRecintoFiscal.Text = "Recinto Fiscal"
        '
        'cmbFormaDePago
        '
        Me.cmbFormaDePago.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance11.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbFormaDePago.Appearance = Appearance11
        Me.cmbFormaDePago.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem16.DataValue = "0"
        ValueListItem16.DisplayText = "Pago en Linea"
        ValueListItem17.DataValue = "1"
        ValueListItem17.DisplayText = "Pago en Ventanilla Bancaria"
        ValueListItem18.DataValue = "2"
        ValueListItem18.DisplayText = "Pago en Ventanilla LORVOTIX"
        ValueListItem23.DataValue = "3"
        ValueListItem23.DisplayText = "Transferencia Bancaria"
        Me.cmbFormaDePago.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem16, ValueListItem17, ValueListItem18, ValueListItem23})
        Me.cmbFormaDePago.Location = New System.Drawing.Point(161, 158)
        Me.cmbFormaDePago.Name = "cmbFormaDePago"
        Me.cmbFormaDePago.Size = New System.Drawing.Size(302, 21)
        Me.cmbFormaDePago.TabIndex = 19
        Me.cmbFormaDePago.Text = "Forma de Pago"
        ToolTipInfo1.ToolTipText = "Forma de Pago, seleccione su Tipo de Pago"
        Me.tooTipGeneral.SetUltraToolTip(Me.cmbFormaDePago, ToolTipInfo1)
        '
        'lblTipoDePago
        '
        Me.lblTipoDePago.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance108.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblTipoDePago.Appearance = Appearance108
        Me.lblTipoDePago.Location = New System.Drawing.Point(19, 162)
        Me.lblTipoDePago.Name = "lblTipoDePago"
        Me.lblTipoDePago.Size = New System.Drawing.Size(117, 18)
        Me.lblTipoDePago.TabIndex = 18
        Me.lblTipoDePago.Text = "Tipo de Pago"
        '
        'cmbTipoDeServicio
        '
        Me.cmbTipoDeServicio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance109.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbTipoDeServicio.Appearance = Appearance109
        Me.cmbTipoDeServicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoDeServicio.Enabled = False
        ValueListItem25.DataValue = "4"
        ValueListItem25.DisplayText = "Intensión de Pago de Muellaje"
        ValueListItem26.DataValue = "5"
        ValueListItem26.DisplayText = "Intensión de Pago de Almacenaje"
        ValueListItem27.DataValue = "2"
        ValueListItem27.DisplayText = "Intensión de Pago de Puerto"
        ValueListItem6.DataValue = "3"
        ValueListItem6.DisplayText = "Intensión de Pago de Atraque"
        Me.cmbTipoDeServicio.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem6})
        Me.cmbTipoDeServicio.Location = New System.Drawing.Point(161, 41)
        Me.cmbTipoDeServicio.Name = "cmbTipoDeServicio"
        Me.cmbTipoDeServicio.Size = New System.Drawing.Size(302, 21)
        Me.cmbTipoDeServicio.TabIndex = 3
        Me.cmbTipoDeServicio.Text = "Tipo de Servicio"
        ToolTipInfo4.ToolTipText = "Tipo de Servicio"
        Me.tooTipGeneral.SetUltraToolTip(Me.cmbTipoDeServicio, ToolTipInfo4)
        '
        'lblReferenciaDePago
        '
        Me.lblReferenciaDePago.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance133.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblReferenciaDePago.Appearance = Appearance133
        Me.lblReferenciaDePago.Location = New System.Drawing.Point(19, 187)
        Me.lblReferenciaDePago.Name = "lblReferenciaDePago"
        Me.lblReferenciaDePago.Size = New System.Drawing.Size(117, 18)
        Me.lblReferenciaDePago.TabIndex = 20
        Me.lblReferenciaDePago.Text = "Referencia de Pago"
        '
        'grpCuerpo2
        '
        Me.grpCuerpo2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grpCuerpo2.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.grpCuerpo2.Controls.Add(Me.tabBloque)
        Me.grpCuerpo2.Controls.Add(Me.UltraTabPageControl4)
        Me.grpCuerpo2.Location = New System.Drawing.Point(6, 206)
        Me.grpCuerpo2.Name = "grpCuerpo2"
        Me.grpCuerpo2.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.grpCuerpo2.Size = New System.Drawing.Size(508, 138)
        Me.grpCuerpo2.TabIndex = 22
        UltraTab33.TabPage = Me.tabBloque
        UltraTab33.Text = "Mercancia"
        UltraTab34.TabPage = Me.UltraTabPageControl4
        UltraTab34.Text = "Documento de Transferencia"
        UltraTab34.Visible = False
        Me.grpCuerpo2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab33, UltraTab34})
        Me.grpCuerpo2.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(506, 115)
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance84.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtTotal.Appearance = Appearance84
        Me.txtTotal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTotal.Enabled = False
        Me.txtTotal.FormatString = "$ ###,###,##.00"
        Me.txtTotal.Location = New System.Drawing.Point(229, 463)
        Me.txtTotal.MaskInput = "{double:5.2}"
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTotal.Size = New System.Drawing.Size(144, 21)
        Me.txtTotal.TabIndex = 34
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance85.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance85.TextHAlignAsString = "Right"
        Me.lblTotal.Appearance = Appearance85
        Me.lblTotal.Location = New System.Drawing.Point(153, 468)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(70, 17)
        Me.lblTotal.TabIndex = 33
        Me.lblTotal.Text = "Total:"
        '
        'txtIva
        '
        Me.txtIva.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance36.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtIva.Appearance = Appearance36
        Me.txtIva.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIva.Enabled = False
        Me.txtIva.FormatString = "$ ###,###,##.00"
        Me.txtIva.Location = New System.Drawing.Point(229, 440)
        Me.txtIva.MaskInput = "{double:5.2}"
        Me.txtIva.Name = "txtIva"
        Me.txtIva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtIva.Size = New System.Drawing.Size(144, 21)
        Me.txtIva.TabIndex = 32
        '
        'lblIva
        '
        Me.lblIva.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.TextHAlignAsString = "Right"
        Me.lblIva.Appearance = Appearance37
        Me.lblIva.Location = New System.Drawing.Point(153, 446)
        Me.lblIva.Name = "lblIva"
        Me.lblIva.Size = New System.Drawing.Size(70, 17)
        Me.lblIva.TabIndex = 31
        Me.lblIva.Text = "Iva:"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance40.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSubtotal.Appearance = Appearance40
        Me.txtSubtotal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtSubtotal.Enabled = False
        Me.txtSubtotal.FormatString = "$ ###,###,##.00"
        Me.txtSubtotal.Location = New System.Drawing.Point(229, 418)
        Me.txtSubtotal.MaskInput = "{double:5.2}"
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtSubtotal.Size = New System.Drawing.Size(144, 21)
        Me.txtSubtotal.TabIndex = 30
        '
        'lblSubtotal
        '
        Me.lblSubtotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance41.TextHAlignAsString = "Right"
        Me.lblSubtotal.Appearance = Appearance41
        Me.lblSubtotal.Location = New System.Drawing.Point(153, 423)
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New System.Drawing.Size(70, 17)
        Me.lblSubtotal.TabIndex = 29
        Me.lblSubtotal.Text = "SubTotal:"
        '
        'txtInteres
        '
        Me.txtInteres.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance42.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtInteres.Appearance = Appearance42
        Me.txtInteres.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtInteres.Enabled = False
        Me.txtInteres.FormatString = "$ ###,###,##.00"
        Me.txtInteres.Location = New System.Drawing.Point(229, 395)
        Me.txtInteres.MaskInput = "{double:5.2}"
        Me.txtInteres.Name = "txtInteres"
        Me.txtInteres.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtInteres.Size = New System.Drawing.Size(144, 21)
        Me.txtInteres.TabIndex = 28
        '
        'lblInteres
        '
        Me.lblInteres.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance43.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance43.TextHAlignAsString = "Right"
        Me.lblInteres.Appearance = Appearance43
        Me.lblInteres.Location = New System.Drawing.Point(153, 400)
        Me.lblInteres.Name = "lblInteres"
        Me.lblInteres.Size = New System.Drawing.Size(70, 17)
        Me.lblInteres.TabIndex = 27
        Me.lblInteres.Text = "Interes:"
        '
        'txtDescuento
        '
        Me.txtDescuento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance44.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtDescuento.Appearance = Appearance44
        Me.txtDescuento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDescuento.Enabled = False
        Me.txtDescuento.FormatString = "$ ###,###,##.00"
        Me.txtDescuento.Location = New System.Drawing.Point(229, 372)
        Me.txtDescuento.MaskInput = "{double:5.2}"
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtDescuento.Size = New System.Drawing.Size(144, 21)
        Me.txtDescuento.TabIndex = 26
        '
        'lblDescuento
        '
        Me.lblDescuento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance45.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance45.TextHAlignAsString = "Right"
        Me.lblDescuento.Appearance = Appearance45
        Me.lblDescuento.Location = New System.Drawing.Point(153, 378)
        Me.lblDescuento.Name = "lblDescuento"
        Me.lblDescuento.Size = New System.Drawing.Size(70, 17)
        Me.lblDescuento.TabIndex = 25
        Me.lblDescuento.Text = "Descuento:"
        '
        'btnBuscarNaviera
        '
        Me.btnBuscarNaviera.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBuscarNaviera.Location = New System.Drawing.Point(469, 86)
        Me.btnBuscarNaviera.Name = "btnBuscarNaviera"
        Me.btnBuscarNaviera.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarNaviera.TabIndex = 6
        Me.btnBuscarNaviera.Text = "?"
        '
        'dtpFechaVigencia
        '
        Me.dtpFechaVigencia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance46.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFechaVigencia.Appearance = Appearance46
        Me.dtpFechaVigencia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaVigencia.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaVigencia.FormatString = ""
        Me.dtpFechaVigencia.Location = New System.Drawing.Point(351, 64)
        Me.dtpFechaVigencia.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaVigencia.Name = "dtpFechaVigencia"
        Me.dtpFechaVigencia.Size = New System.Drawing.Size(112, 21)
        Me.dtpFechaVigencia.TabIndex = 17
        '
        'txtIdNaviera
        '
        Me.txtIdNaviera.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtIdNaviera.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdNaviera.Location = New System.Drawing.Point(162, 86)
        Me.txtIdNaviera.Name = "txtIdNaviera"
        Me.txtIdNaviera.Size = New System.Drawing.Size(32, 21)
        Me.txtIdNaviera.TabIndex = 5
        Me.txtIdNaviera.Text = "idNaviera"
        Me.txtIdNaviera.Visible = False
        '
        'lblComentarios
        '
        Me.lblComentarios.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance69.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblComentarios.Appearance = Appearance69
        Me.lblComentarios.AutoSize = True
        Me.lblComentarios.Location = New System.Drawing.Point(17, 490)
        Me.lblComentarios.Name = "lblComentarios"
        Me.lblComentarios.Size = New System.Drawing.Size(68, 14)
        Me.lblComentarios.TabIndex = 35
        Me.lblComentarios.Text = "Comentarios"
        '
        'txtComentarios
        '
        Me.txtComentarios.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtComentarios.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentarios.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComentarios.Location = New System.Drawing.Point(133, 490)
        Me.txtComentarios.Multiline = True
        Me.txtComentarios.Name = "txtComentarios"
        Me.txtComentarios.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentarios.Size = New System.Drawing.Size(331, 39)
        Me.txtComentarios.TabIndex = 36
        Me.txtComentarios.Text = "COMENTARIOS GENERALES"
        '
        'lblFechaVigencia
        '
        Me.lblFechaVigencia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance71.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaVigencia.Appearance = Appearance71
        Me.lblFechaVigencia.Location = New System.Drawing.Point(285, 67)
        Me.lblFechaVigencia.Name = "lblFechaVigencia"
        Me.lblFechaVigencia.Size = New System.Drawing.Size(49, 18)
        Me.lblFechaVigencia.TabIndex = 16
        Me.lblFechaVigencia.Text = "Vigencia"
        '
        'dtpFechaCalculo
        '
        Me.dtpFechaCalculo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance72.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFechaCalculo.Appearance = Appearance72
        Me.dtpFechaCalculo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaCalculo.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaCalculo.FormatString = ""
        Me.dtpFechaCalculo.Location = New System.Drawing.Point(161, 64)
        Me.dtpFechaCalculo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaCalculo.Name = "dtpFechaCalculo"
        Me.dtpFechaCalculo.Size = New System.Drawing.Size(112, 21)
        Me.dtpFechaCalculo.TabIndex = 15
        '
        'lblFechaCalculo
        '
        Me.lblFechaCalculo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance74.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaCalculo.Appearance = Appearance74
        Me.lblFechaCalculo.Location = New System.Drawing.Point(19, 67)
        Me.lblFechaCalculo.Name = "lblFechaCalculo"
        Me.lblFechaCalculo.Size = New System.Drawing.Size(117, 18)
        Me.lblFechaCalculo.TabIndex = 14
        Me.lblFechaCalculo.Text = "Fecha de Cálculo"
        '
        'txtNeto
        '
        Me.txtNeto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance78.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtNeto.Appearance = Appearance78
        Me.txtNeto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNeto.Enabled = False
        Me.txtNeto.FormatString = "$ ###,###,##.00"
        Me.txtNeto.Location = New System.Drawing.Point(229, 350)
        Me.txtNeto.MaskInput = "{double:5.2}"
        Me.txtNeto.Name = "txtNeto"
        Me.txtNeto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtNeto.Size = New System.Drawing.Size(144, 21)
        Me.txtNeto.TabIndex = 24
        '
        'lblNeto
        '
        Me.lblNeto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance80.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance80.TextHAlignAsString = "Right"
        Me.lblNeto.Appearance = Appearance80
        Me.lblNeto.Location = New System.Drawing.Point(153, 355)
        Me.lblNeto.Name = "lblNeto"
        Me.lblNeto.Size = New System.Drawing.Size(70, 17)
        Me.lblNeto.TabIndex = 23
        Me.lblNeto.Text = "Neto:"
        '
        'lblNaviera
        '
        Me.lblNaviera.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance73.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblNaviera.Appearance = Appearance73
        Me.lblNaviera.Location = New System.Drawing.Point(19, 89)
        Me.lblNaviera.Name = "lblNaviera"
        Me.lblNaviera.Size = New System.Drawing.Size(117, 18)
        Me.lblNaviera.TabIndex = 4
        Me.lblNaviera.Text = "Naviera"
        '
        'lblTipoDeServicio
        '
        Me.lblTipoDeServicio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance76.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblTipoDeServicio.Appearance = Appearance76
        Me.lblTipoDeServicio.Location = New System.Drawing.Point(19, 46)
        Me.lblTipoDeServicio.Name = "lblTipoDeServicio"
        Me.lblTipoDeServicio.Size = New System.Drawing.Size(117, 18)
        Me.lblTipoDeServicio.TabIndex = 2
        Me.lblTipoDeServicio.Text = "Tipo de servicio"
        '
        'txtDireccion
        '
        Appearance83.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtDireccion.Appearance = Appearance83
        Me.txtDireccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDireccion.Location = New System.Drawing.Point(127, 131)
        Me.txtDireccion.MaxLength = 125
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(384, 21)
        Me.txtDireccion.TabIndex = 49
        Me.txtDireccion.Tag = "REQUERIDO"
        Me.txtDireccion.Text = "DIRECCIÓN"
        ToolTipInfo8.ToolTipText = "Dirección del Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtDireccion, ToolTipInfo8)
        Me.txtDireccion.Visible = False
        '
        'txtCp
        '
        Appearance82.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtCp.Appearance = Appearance82
        Me.txtCp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCp.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCp.Location = New System.Drawing.Point(411, 154)
        Me.txtCp.MaxLength = 10
        Me.txtCp.Name = "txtCp"
        Me.txtCp.Size = New System.Drawing.Size(100, 21)
        Me.txtCp.TabIndex = 51
        Me.txtCp.Tag = "REQUERIDO"
        Me.txtCp.Text = "CP"
        ToolTipInfo10.ToolTipText = "Codigo Postal del Cliente (Númerico)"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtCp, ToolTipInfo10)
        Me.txtCp.Visible = False
        '
        'txtCiudad
        '
        Appearance86.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtCiudad.Appearance = Appearance86
        Me.txtCiudad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCiudad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCiudad.Location = New System.Drawing.Point(127, 154)
        Me.txtCiudad.MaxLength = 50
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(246, 21)
        Me.txtCiudad.TabIndex = 50
        Me.txtCiudad.Tag = "REQUERIDO"
        Me.txtCiudad.Text = "CIUDAD"
        ToolTipInfo9.ToolTipText = "Ciudad del Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtCiudad, ToolTipInfo9)
        Me.txtCiudad.Visible = False
        '
        'txtCliente
        '
        Me.txtCliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCliente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCliente.Location = New System.Drawing.Point(127, 110)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New System.Drawing.Size(100, 21)
        Me.txtCliente.TabIndex = 52
        Me.txtCliente.Text = "Cliente"
        Me.txtCliente.Visible = False
        '
        'tlbarBtnNuevo
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance14.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance14.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance14.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance14.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance14
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnNuevo.TabIndex = 0
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.White
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        ToolTipInfo3.Appearance = Appearance13
        ToolTipInfo3.ToolTipText = "Crear Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnNuevo, ToolTipInfo3)
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance7.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance7
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(42, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 1
        ToolTipInfo11.ToolTipText = "Guardar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnGrabar, ToolTipInfo11)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance12
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Rounded4
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIncidencias)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAprobar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(524, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnAutoasignar
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance20.ImageBackground = My.Resources.Resources.AutoAsignado32
        Appearance20.ImageBackgroundDisabled = My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = Appearance20
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(246, 4)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 6
        ToolTipInfo2.ToolTipText = "Autoasignar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAutoasignar, ToolTipInfo2)
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        Appearance106.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance106.ImageBackground = My.Resources.Resources.lists32
        Appearance106.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance106
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(204, 5)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnIncidencias.TabIndex = 5
        ToolTipInfo13.ToolTipText = "Incidencias del Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIncidencias, ToolTipInfo13)
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRechazar
        '
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance75.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance75.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance75
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(165, 5)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(30, 32)
        Me.tlbarBtnRechazar.TabIndex = 4
        ToolTipInfo7.ToolTipText = "Rechazar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRechazar, ToolTipInfo7)
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance99.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance99.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance99
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(489, 3)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        ToolTipInfo5.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, ToolTipInfo5)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance100.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance100.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance100.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance100
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(84, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 2
        ToolTipInfo6.ToolTipText = "Imprimir Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, ToolTipInfo6)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAprobar
        '
        Appearance101.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance101.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance101.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance101
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007Button
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(126, 5)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAprobar.TabIndex = 3
        ToolTipInfo14.ToolTipText = "Firmar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAprobar, ToolTipInfo14)
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tooTipGeneral
        '
        Me.tooTipGeneral.ContainingControl = Me
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(506, 99)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(506, 99)
        '
        'errorProviderPI
        '
        Me.errorProviderPI.ContainerControl = Me
        '
        'pagoIntension
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(524, 619)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "pagoIntension"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Intensión de Pago"
        Me.tabBloque.ResumeLayout(False)
        CType(Me.gridMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MERCANCIAEDOCTABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_edoCtaCobro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo.ResumeLayout(False)
        Me.grpCuerpo.PerformLayout()
        CType(Me.cmbReferenciaBancaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdAgenteAduanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRfcCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecintoFiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFormaDePago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoDeServicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo2.ResumeLayout(False)
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInteres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaVigencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdNaviera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaCalculo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.errorProviderPI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
