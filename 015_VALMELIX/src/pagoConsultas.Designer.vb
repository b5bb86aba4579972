<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class pagoConsultas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MERCANCIAS", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("seleccion")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("vid")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("vid_exportacion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("buque")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nombre_buque")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_maniobra")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id_mcia")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("puerto")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("naviera")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ag_aduanal")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cliente_facturar")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rfc_cliente")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("f_zarpe")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("h_zarpe")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("f_entrega")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("h_entrega")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("embalaje")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("desc_embalaje")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("marca")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("desc_mcia")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptda_mcia")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cantidad")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("peso")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ptda_cont")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("num_cont")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sello")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estado")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("capacidad")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cantidad_fact")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("peso_fact")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("estado_fact")
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si selecciona esta casilla, puede escoger su folio no importa la fecha de solicitud", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Agente Aduanal", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Fecha de Atraque del Buque", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Fecha de Atraque del Buque", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Buque", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("ID del Conocimiento de Mercancia Manifestado", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Tipo de Estado de Cuenta a selecciónar", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Folio de Articulo 23 tramitado con el Recinto LORVOTIX", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Número de Viaje de LORVOTIX", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Impresión de Lista", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Busqueda de Información Operativa", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Generación de Intensión de Pago de Elemento seleccionado", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.gridConsulta = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DSedoCtaMercanciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_edoCtaMercancia = New VALMELIX.DS_edoCtaMercancia
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkFacturadas = New System.Windows.Forms.CheckBox
        Me.chkCualquierFecha_Expo = New System.Windows.Forms.CheckBox
        Me.lblNombreAgenteAduanal_Expo = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeEntradaIni_Expo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lblFechaDeEntradaFin_Expo = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeEntradaFin_Expo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lblNombreBuque_Impo = New Infragistics.Win.Misc.UltraLabel
        Me.chkAcumularConsulta = New System.Windows.Forms.CheckBox
        Me.lblConocimiento_Impo = New Infragistics.Win.Misc.UltraLabel
        Me.lblAgenteAduanal_Expo = New Infragistics.Win.Misc.UltraLabel
        Me.txtConocimiento_Impo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnLimpiarLista = New System.Windows.Forms.Button
        Me.chkTodos = New System.Windows.Forms.CheckBox
        Me.lblFechaDeEntradaIni_Expo = New Infragistics.Win.Misc.UltraLabel
        Me.lblEstadoDeCuenta = New Infragistics.Win.Misc.UltraLabel
        Me.cmbTipoDeServicio = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txtSolicitudEntrada_Expo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSolicitudEntrada_Expo = New Infragistics.Win.Misc.UltraLabel
        Me.lblClaveDeBuque_Impo = New Infragistics.Win.Misc.UltraLabel
        Me.txtVIDBuque_Impo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarViaje_Impo = New Infragistics.Win.Misc.UltraButton
        Me.rbtnOpcionExportacion = New System.Windows.Forms.RadioButton
        Me.rbtnOpcionImportacion = New System.Windows.Forms.RadioButton
        Me.pbarProgreso = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.UltraGridPrintDocument1 = New Infragistics.Win.UltraWinGrid.UltraGridPrintDocument(Me.components)
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnBuscar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnEstadoDeCuenta = New Infragistics.Win.Misc.UltraButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.statusbar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.gridConsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSedoCtaMercanciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_edoCtaMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.dtpFechaDeEntradaIni_Expo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeEntradaFin_Expo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConocimiento_Impo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoDeServicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSolicitudEntrada_Expo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVIDBuque_Impo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox1.Controls.Add(Me.gridConsulta)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(9, 175)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(884, 317)
        Me.UltraGroupBox1.TabIndex = 5
        Me.UltraGroupBox1.Text = "Documentos En Proceso"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'gridConsulta
        '
        Me.gridConsulta.DataMember = "MERCANCIAS"
        Me.gridConsulta.DataSource = Me.DSedoCtaMercanciaBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn1.Width = 38
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 197
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Width = 233
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 12
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 13
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 14
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 15
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 9
        UltraGridColumn14.Header.VisiblePosition = 10
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 8
        UltraGridColumn16.Header.VisiblePosition = 11
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn17.Header.VisiblePosition = 18
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 19
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 16
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 17
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn22.Format = "###,###,##0.00"
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn23.Format = "###,###,##0.00"
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        Me.gridConsulta.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridConsulta.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridConsulta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridConsulta.Location = New System.Drawing.Point(6, 19)
        Me.gridConsulta.Name = "gridConsulta"
        Me.gridConsulta.Size = New System.Drawing.Size(875, 292)
        Me.gridConsulta.TabIndex = 0
        Me.gridConsulta.Text = "Consulta de Mercancías"
        '
        'DSedoCtaMercanciaBindingSource
        '
        Me.DSedoCtaMercanciaBindingSource.DataSource = Me.DS_edoCtaMercancia
        Me.DSedoCtaMercanciaBindingSource.Position = 0
        '
        'DS_edoCtaMercancia
        '
        Me.DS_edoCtaMercancia.DataSetName = "DS_edoCtaMercancia"
        Me.DS_edoCtaMercancia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.chkFacturadas)
        Me.UltraGroupBox2.Controls.Add(Me.chkCualquierFecha_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.lblNombreAgenteAduanal_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.dtpFechaDeEntradaIni_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.lblFechaDeEntradaFin_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.dtpFechaDeEntradaFin_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.lblNombreBuque_Impo)
        Me.UltraGroupBox2.Controls.Add(Me.chkAcumularConsulta)
        Me.UltraGroupBox2.Controls.Add(Me.lblConocimiento_Impo)
        Me.UltraGroupBox2.Controls.Add(Me.lblAgenteAduanal_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.txtConocimiento_Impo)
        Me.UltraGroupBox2.Controls.Add(Me.btnLimpiarLista)
        Me.UltraGroupBox2.Controls.Add(Me.chkTodos)
        Me.UltraGroupBox2.Controls.Add(Me.lblFechaDeEntradaIni_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.lblEstadoDeCuenta)
        Me.UltraGroupBox2.Controls.Add(Me.cmbTipoDeServicio)
        Me.UltraGroupBox2.Controls.Add(Me.txtSolicitudEntrada_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.lblSolicitudEntrada_Expo)
        Me.UltraGroupBox2.Controls.Add(Me.lblClaveDeBuque_Impo)
        Me.UltraGroupBox2.Controls.Add(Me.txtVIDBuque_Impo)
        Me.UltraGroupBox2.Controls.Add(Me.btnBuscarViaje_Impo)
        Me.UltraGroupBox2.Controls.Add(Me.rbtnOpcionExportacion)
        Me.UltraGroupBox2.Controls.Add(Me.rbtnOpcionImportacion)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(9, 46)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(884, 123)
        Me.UltraGroupBox2.TabIndex = 6
        Me.UltraGroupBox2.Text = "Filtro de Consulta"
        '
        'chkFacturadas
        '
        Me.chkFacturadas.AutoSize = True
        Me.chkFacturadas.Location = New System.Drawing.Point(6, 99)
        Me.chkFacturadas.Name = "chkFacturadas"
        Me.chkFacturadas.Size = New System.Drawing.Size(133, 18)
        Me.chkFacturadas.TabIndex = 50
        Me.chkFacturadas.Text = "¿Mostrar Facturadas?"
        Me.chkFacturadas.UseVisualStyleBackColor = True
        '
        'chkCualquierFecha_Expo
        '
        Me.chkCualquierFecha_Expo.AutoSize = True
        Me.chkCualquierFecha_Expo.Location = New System.Drawing.Point(762, 65)
        Me.chkCualquierFecha_Expo.Name = "chkCualquierFecha_Expo"
        Me.chkCualquierFecha_Expo.Size = New System.Drawing.Size(116, 18)
        Me.chkCualquierFecha_Expo.TabIndex = 49
        Me.chkCualquierFecha_Expo.Text = "¿Cualquier Fecha?"
        UltraToolTipInfo1.ToolTipText = "Si selecciona esta casilla, puede escoger su folio no importa la fecha de solicit" & _
            "ud"
        Me.tooTipGeneral.SetUltraToolTip(Me.chkCualquierFecha_Expo, UltraToolTipInfo1)
        Me.chkCualquierFecha_Expo.UseVisualStyleBackColor = True
        Me.chkCualquierFecha_Expo.Visible = False
        '
        'lblNombreAgenteAduanal_Expo
        '
        Me.lblNombreAgenteAduanal_Expo.Location = New System.Drawing.Point(504, 42)
        Me.lblNombreAgenteAduanal_Expo.Name = "lblNombreAgenteAduanal_Expo"
        Me.lblNombreAgenteAduanal_Expo.Size = New System.Drawing.Size(244, 15)
        Me.lblNombreAgenteAduanal_Expo.TabIndex = 48
        Me.lblNombreAgenteAduanal_Expo.Text = "AGENTE ADUANAL"
        UltraToolTipInfo2.ToolTipText = "Nombre del Agente Aduanal"
        Me.tooTipGeneral.SetUltraToolTip(Me.lblNombreAgenteAduanal_Expo, UltraToolTipInfo2)
        Me.lblNombreAgenteAduanal_Expo.Visible = False
        '
        'dtpFechaDeEntradaIni_Expo
        '
        Me.dtpFechaDeEntradaIni_Expo.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaDeEntradaIni_Expo.DateButtons.Add(DateButton1)
        Me.dtpFechaDeEntradaIni_Expo.Location = New System.Drawing.Point(469, 63)
        Me.dtpFechaDeEntradaIni_Expo.Name = "dtpFechaDeEntradaIni_Expo"
        Me.dtpFechaDeEntradaIni_Expo.NonAutoSizeHeight = 21
        Me.dtpFechaDeEntradaIni_Expo.Size = New System.Drawing.Size(97, 21)
        Me.dtpFechaDeEntradaIni_Expo.TabIndex = 12
        UltraToolTipInfo3.ToolTipText = "Fecha de Atraque del Buque"
        Me.tooTipGeneral.SetUltraToolTip(Me.dtpFechaDeEntradaIni_Expo, UltraToolTipInfo3)
        Me.dtpFechaDeEntradaIni_Expo.Value = New Date(2008, 3, 17, 0, 0, 0, 0)
        Me.dtpFechaDeEntradaIni_Expo.Visible = False
        '
        'lblFechaDeEntradaFin_Expo
        '
        Me.lblFechaDeEntradaFin_Expo.Location = New System.Drawing.Point(572, 66)
        Me.lblFechaDeEntradaFin_Expo.Name = "lblFechaDeEntradaFin_Expo"
        Me.lblFechaDeEntradaFin_Expo.Size = New System.Drawing.Size(77, 15)
        Me.lblFechaDeEntradaFin_Expo.TabIndex = 40
        Me.lblFechaDeEntradaFin_Expo.Text = "Hasta Fecha :"
        Me.lblFechaDeEntradaFin_Expo.Visible = False
        '
        'dtpFechaDeEntradaFin_Expo
        '
        Me.dtpFechaDeEntradaFin_Expo.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaDeEntradaFin_Expo.DateButtons.Add(DateButton2)
        Me.dtpFechaDeEntradaFin_Expo.Location = New System.Drawing.Point(654, 63)
        Me.dtpFechaDeEntradaFin_Expo.Name = "dtpFechaDeEntradaFin_Expo"
        Me.dtpFechaDeEntradaFin_Expo.NonAutoSizeHeight = 21
        Me.dtpFechaDeEntradaFin_Expo.Size = New System.Drawing.Size(97, 21)
        Me.dtpFechaDeEntradaFin_Expo.TabIndex = 13
        UltraToolTipInfo4.ToolTipText = "Fecha de Atraque del Buque"
        Me.tooTipGeneral.SetUltraToolTip(Me.dtpFechaDeEntradaFin_Expo, UltraToolTipInfo4)
        Me.dtpFechaDeEntradaFin_Expo.Value = New Date(2008, 3, 17, 0, 0, 0, 0)
        Me.dtpFechaDeEntradaFin_Expo.Visible = False
        '
        'lblNombreBuque_Impo
        '
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblNombreBuque_Impo.Appearance = Appearance1
        Me.lblNombreBuque_Impo.Location = New System.Drawing.Point(527, 40)
        Me.lblNombreBuque_Impo.Name = "lblNombreBuque_Impo"
        Me.lblNombreBuque_Impo.Size = New System.Drawing.Size(182, 15)
        Me.lblNombreBuque_Impo.TabIndex = 43
        Me.lblNombreBuque_Impo.Text = "NOMBRE DEL BUQUE"
        UltraToolTipInfo5.ToolTipText = "Nombre del Buque"
        Me.tooTipGeneral.SetUltraToolTip(Me.lblNombreBuque_Impo, UltraToolTipInfo5)
        '
        'chkAcumularConsulta
        '
        Me.chkAcumularConsulta.AutoSize = True
        Me.chkAcumularConsulta.Location = New System.Drawing.Point(6, 49)
        Me.chkAcumularConsulta.Name = "chkAcumularConsulta"
        Me.chkAcumularConsulta.Size = New System.Drawing.Size(135, 18)
        Me.chkAcumularConsulta.TabIndex = 42
        Me.chkAcumularConsulta.Text = "¿Acumular Consultas?"
        Me.chkAcumularConsulta.UseVisualStyleBackColor = True
        '
        'lblConocimiento_Impo
        '
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblConocimiento_Impo.Appearance = Appearance2
        Me.lblConocimiento_Impo.Location = New System.Drawing.Point(392, 66)
        Me.lblConocimiento_Impo.Name = "lblConocimiento_Impo"
        Me.lblConocimiento_Impo.Size = New System.Drawing.Size(102, 15)
        Me.lblConocimiento_Impo.TabIndex = 41
        Me.lblConocimiento_Impo.Text = "2.- Conocimiento:"
        '
        'lblAgenteAduanal_Expo
        '
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblAgenteAduanal_Expo.Appearance = Appearance3
        Me.lblAgenteAduanal_Expo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgenteAduanal_Expo.Location = New System.Drawing.Point(392, 42)
        Me.lblAgenteAduanal_Expo.Name = "lblAgenteAduanal_Expo"
        Me.lblAgenteAduanal_Expo.Size = New System.Drawing.Size(45, 18)
        Me.lblAgenteAduanal_Expo.TabIndex = 38
        Me.lblAgenteAduanal_Expo.Text = "1.- A.A."
        Me.lblAgenteAduanal_Expo.Visible = False
        '
        'txtConocimiento_Impo
        '
        Me.txtConocimiento_Impo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConocimiento_Impo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtConocimiento_Impo.Location = New System.Drawing.Point(527, 67)
        Me.txtConocimiento_Impo.Name = "txtConocimiento_Impo"
        Me.txtConocimiento_Impo.Size = New System.Drawing.Size(181, 21)
        Me.txtConocimiento_Impo.TabIndex = 8
        Me.txtConocimiento_Impo.Tag = ""
        Me.txtConocimiento_Impo.Text = "CONOCIMIENTO"
        UltraToolTipInfo6.ToolTipText = "ID del Conocimiento de Mercancia Manifestado"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtConocimiento_Impo, UltraToolTipInfo6)
        '
        'btnLimpiarLista
        '
        Me.btnLimpiarLista.Location = New System.Drawing.Point(803, 92)
        Me.btnLimpiarLista.Name = "btnLimpiarLista"
        Me.btnLimpiarLista.Size = New System.Drawing.Size(75, 25)
        Me.btnLimpiarLista.TabIndex = 21
        Me.btnLimpiarLista.Text = "Limpiar Lista"
        Me.btnLimpiarLista.UseVisualStyleBackColor = True
        '
        'chkTodos
        '
        Me.chkTodos.AutoSize = True
        Me.chkTodos.Location = New System.Drawing.Point(6, 74)
        Me.chkTodos.Name = "chkTodos"
        Me.chkTodos.Size = New System.Drawing.Size(125, 18)
        Me.chkTodos.TabIndex = 20
        Me.chkTodos.Text = "¿Seleccionar todos?"
        Me.chkTodos.UseVisualStyleBackColor = True
        '
        'lblFechaDeEntradaIni_Expo
        '
        Me.lblFechaDeEntradaIni_Expo.Location = New System.Drawing.Point(392, 66)
        Me.lblFechaDeEntradaIni_Expo.Name = "lblFechaDeEntradaIni_Expo"
        Me.lblFechaDeEntradaIni_Expo.Size = New System.Drawing.Size(74, 15)
        Me.lblFechaDeEntradaIni_Expo.TabIndex = 32
        Me.lblFechaDeEntradaIni_Expo.Text = "2.- De Fecha:"
        Me.lblFechaDeEntradaIni_Expo.Visible = False
        '
        'lblEstadoDeCuenta
        '
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblEstadoDeCuenta.Appearance = Appearance4
        Me.lblEstadoDeCuenta.Location = New System.Drawing.Point(6, 25)
        Me.lblEstadoDeCuenta.Name = "lblEstadoDeCuenta"
        Me.lblEstadoDeCuenta.Size = New System.Drawing.Size(105, 18)
        Me.lblEstadoDeCuenta.TabIndex = 30
        Me.lblEstadoDeCuenta.Text = "Estado de Cuenta ?"
        '
        'cmbTipoDeServicio
        '
        Me.cmbTipoDeServicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoDeServicio.Enabled = False
        ValueListItem1.DataValue = "4"
        ValueListItem1.DisplayText = "Estado de Cuenta de Muellaje"
        ValueListItem2.DataValue = "5"
        ValueListItem2.DisplayText = "Estado de Cuenta de Almacenaje"
        ValueListItem3.DataValue = "2"
        ValueListItem3.DisplayText = "Estado de Cuenta de Puerto"
        ValueListItem4.DataValue = "3"
        ValueListItem4.DisplayText = "Estado de Cuenta de Atraque"
        Me.cmbTipoDeServicio.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.cmbTipoDeServicio.Location = New System.Drawing.Point(117, 20)
        Me.cmbTipoDeServicio.Name = "cmbTipoDeServicio"
        Me.cmbTipoDeServicio.Size = New System.Drawing.Size(183, 21)
        Me.cmbTipoDeServicio.TabIndex = 1
        Me.cmbTipoDeServicio.Text = "Tipo de Servicio"
        UltraToolTipInfo7.ToolTipText = "Tipo de Estado de Cuenta a selecciónar"
        Me.tooTipGeneral.SetUltraToolTip(Me.cmbTipoDeServicio, UltraToolTipInfo7)
        '
        'txtSolicitudEntrada_Expo
        '
        Me.txtSolicitudEntrada_Expo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSolicitudEntrada_Expo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtSolicitudEntrada_Expo.Location = New System.Drawing.Point(527, 93)
        Me.txtSolicitudEntrada_Expo.Name = "txtSolicitudEntrada_Expo"
        Me.txtSolicitudEntrada_Expo.Size = New System.Drawing.Size(150, 21)
        Me.txtSolicitudEntrada_Expo.TabIndex = 11
        Me.txtSolicitudEntrada_Expo.Tag = ""
        Me.txtSolicitudEntrada_Expo.Text = "FOLIO ARTICULO 23"
        UltraToolTipInfo8.ToolTipText = "Folio de Articulo 23 tramitado con el Recinto LORVOTIX"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtSolicitudEntrada_Expo, UltraToolTipInfo8)
        Me.txtSolicitudEntrada_Expo.Visible = False
        '
        'lblSolicitudEntrada_Expo
        '
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblSolicitudEntrada_Expo.Appearance = Appearance5
        Me.lblSolicitudEntrada_Expo.Location = New System.Drawing.Point(392, 90)
        Me.lblSolicitudEntrada_Expo.Name = "lblSolicitudEntrada_Expo"
        Me.lblSolicitudEntrada_Expo.Size = New System.Drawing.Size(87, 15)
        Me.lblSolicitudEntrada_Expo.TabIndex = 27
        Me.lblSolicitudEntrada_Expo.Text = "3.- Folio Art. 23:"
        Me.lblSolicitudEntrada_Expo.Visible = False
        '
        'lblClaveDeBuque_Impo
        '
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblClaveDeBuque_Impo.Appearance = Appearance6
        Me.lblClaveDeBuque_Impo.Location = New System.Drawing.Point(392, 40)
        Me.lblClaveDeBuque_Impo.Name = "lblClaveDeBuque_Impo"
        Me.lblClaveDeBuque_Impo.Size = New System.Drawing.Size(64, 18)
        Me.lblClaveDeBuque_Impo.TabIndex = 26
        Me.lblClaveDeBuque_Impo.Text = "1.- Buque"
        '
        'txtVIDBuque_Impo
        '
        Me.txtVIDBuque_Impo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtVIDBuque_Impo.Location = New System.Drawing.Point(469, 40)
        Me.txtVIDBuque_Impo.Name = "txtVIDBuque_Impo"
        Me.txtVIDBuque_Impo.Size = New System.Drawing.Size(56, 21)
        Me.txtVIDBuque_Impo.TabIndex = 5
        Me.txtVIDBuque_Impo.Tag = ""
        Me.txtVIDBuque_Impo.Text = "Viaje"
        UltraToolTipInfo9.ToolTipText = "Número de Viaje de LORVOTIX"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtVIDBuque_Impo, UltraToolTipInfo9)
        '
        'btnBuscarViaje_Impo
        '
        Me.btnBuscarViaje_Impo.Location = New System.Drawing.Point(715, 40)
        Me.btnBuscarViaje_Impo.Name = "btnBuscarViaje_Impo"
        Me.btnBuscarViaje_Impo.Size = New System.Drawing.Size(33, 25)
        Me.btnBuscarViaje_Impo.TabIndex = 7
        Me.btnBuscarViaje_Impo.Text = "?"
        '
        'rbtnOpcionExportacion
        '
        Me.rbtnOpcionExportacion.AutoSize = True
        Me.rbtnOpcionExportacion.Location = New System.Drawing.Point(306, 73)
        Me.rbtnOpcionExportacion.Name = "rbtnOpcionExportacion"
        Me.rbtnOpcionExportacion.Size = New System.Drawing.Size(82, 18)
        Me.rbtnOpcionExportacion.TabIndex = 3
        Me.rbtnOpcionExportacion.Tag = "Expo"
        Me.rbtnOpcionExportacion.Text = "Exportación"
        Me.rbtnOpcionExportacion.UseVisualStyleBackColor = True
        '
        'rbtnOpcionImportacion
        '
        Me.rbtnOpcionImportacion.AutoSize = True
        Me.rbtnOpcionImportacion.Checked = True
        Me.rbtnOpcionImportacion.Location = New System.Drawing.Point(306, 55)
        Me.rbtnOpcionImportacion.Name = "rbtnOpcionImportacion"
        Me.rbtnOpcionImportacion.Size = New System.Drawing.Size(80, 18)
        Me.rbtnOpcionImportacion.TabIndex = 2
        Me.rbtnOpcionImportacion.TabStop = True
        Me.rbtnOpcionImportacion.Tag = "Impo"
        Me.rbtnOpcionImportacion.Text = "Importación"
        Me.rbtnOpcionImportacion.UseVisualStyleBackColor = True
        '
        'pbarProgreso
        '
        Me.pbarProgreso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbarProgreso.Location = New System.Drawing.Point(12, 499)
        Me.pbarProgreso.Maximum = 16
        Me.pbarProgreso.Name = "pbarProgreso"
        Me.pbarProgreso.Size = New System.Drawing.Size(339, 25)
        Me.pbarProgreso.Step = 1
        Me.pbarProgreso.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.pbarProgreso.TabIndex = 20
        Me.pbarProgreso.Text = "[Formatted]"
        '
        'grpBarraDeBotones
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance7
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnBuscar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnEstadoDeCuenta)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(899, 44)
        Me.grpBarraDeBotones.TabIndex = 33
        '
        'tlbarBtnImpresion
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = Global.VALMELIX.My.Resources.Resources.Imprimir32
        Me.tlbarBtnImpresion.Appearance = Appearance8
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(59, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 35
        UltraToolTipInfo10.ToolTipText = "Impresión de Lista"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, UltraToolTipInfo10)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnBuscar
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.ImageBackground = Global.VALMELIX.My.Resources.Resources.Buscar32
        Appearance9.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.BuscarDisable32
        Me.tlbarBtnBuscar.Appearance = Appearance9
        Me.tlbarBtnBuscar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.tlbarBtnBuscar.Location = New System.Drawing.Point(9, 4)
        Me.tlbarBtnBuscar.Name = "tlbarBtnBuscar"
        Me.tlbarBtnBuscar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnBuscar.TabIndex = 34
        UltraToolTipInfo11.ToolTipText = "Busqueda de Información Operativa"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnBuscar, UltraToolTipInfo11)
        Me.tlbarBtnBuscar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ImageBackground = Global.VALMELIX.My.Resources.Resources.Salir32
        Appearance10.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance10
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(863, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnEstadoDeCuenta
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Appearance11.ImageBackground = Global.VALMELIX.My.Resources.Resources.kexi32
        Me.tlbarBtnEstadoDeCuenta.Appearance = Appearance11
        Me.tlbarBtnEstadoDeCuenta.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.tlbarBtnEstadoDeCuenta.Location = New System.Drawing.Point(110, 4)
        Me.tlbarBtnEstadoDeCuenta.Name = "tlbarBtnEstadoDeCuenta"
        Me.tlbarBtnEstadoDeCuenta.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnEstadoDeCuenta.TabIndex = 28
        UltraToolTipInfo12.ToolTipText = "Generación de Intensión de Pago de Elemento seleccionado"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnEstadoDeCuenta, UltraToolTipInfo12)
        Me.tlbarBtnEstadoDeCuenta.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'statusbar
        '
        Me.statusbar.Location = New System.Drawing.Point(0, 531)
        Me.statusbar.Name = "statusbar"
        Me.statusbar.Size = New System.Drawing.Size(899, 25)
        Me.statusbar.TabIndex = 34
        Me.statusbar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'tooTipGeneral
        '
        Me.tooTipGeneral.ContainingControl = Me
        '
        'pagoConsultas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(899, 556)
        Me.Controls.Add(Me.statusbar)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.pbarProgreso)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "pagoConsultas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Información Operativa"
        Me.TopMost = True
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        CType(Me.gridConsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSedoCtaMercanciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_edoCtaMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.dtpFechaDeEntradaIni_Expo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeEntradaFin_Expo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConocimiento_Impo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoDeServicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSolicitudEntrada_Expo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVIDBuque_Impo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents pbarProgreso As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents rbtnOpcionImportacion As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnOpcionExportacion As System.Windows.Forms.RadioButton
    Friend WithEvents UltraGridPrintDocument1 As Infragistics.Win.UltraWinGrid.UltraGridPrintDocument
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnBuscar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnEstadoDeCuenta As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents statusbar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents lblClaveDeBuque_Impo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarViaje_Impo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtSolicitudEntrada_Expo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblSolicitudEntrada_Expo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbTipoDeServicio As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblEstadoDeCuenta As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tooTipGeneral As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents dtpFechaDeEntradaFin_Expo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaDeEntradaIni_Expo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkTodos As System.Windows.Forms.CheckBox
    Friend WithEvents btnLimpiarLista As System.Windows.Forms.Button
    Friend WithEvents txtConocimiento_Impo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtVIDBuque_Impo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFechaDeEntradaFin_Expo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeEntradaIni_Expo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents gridConsulta As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DSedoCtaMercanciaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_edoCtaMercancia As VALMELIX.DS_edoCtaMercancia
    Friend WithEvents lblConocimiento_Impo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkAcumularConsulta As System.Windows.Forms.CheckBox
    Friend WithEvents lblNombreBuque_Impo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblNombreAgenteAduanal_Expo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAgenteAduanal_Expo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkCualquierFecha_Expo As System.Windows.Forms.CheckBox
    Friend WithEvents chkFacturadas As System.Windows.Forms.CheckBox
End Class
