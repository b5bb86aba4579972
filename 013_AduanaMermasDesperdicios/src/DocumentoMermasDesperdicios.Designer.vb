Partial Class DocumentoMermasDesperdicios
    Inherits MdlGeneralesEX.DefaultForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentoMermasDesperdicios))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO ")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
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
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UcVehiculos1 = New MdlGeneralesEX.ucVehiculos
        Me.gpoDestino = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtNoExterior = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtCP = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.txtColonia = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.txtProceso = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblProcesoDestruccion = New Infragistics.Win.Misc.UltraLabel
        Me.txtEntidadFederativa = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNoInterior = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCiudad = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCalle = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.txtRazonsocial = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.gpoDetalle = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtpatente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblpatente = New Infragistics.Win.Misc.UltraLabel
        Me.txtdescripcion = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.cantidadDeclarada = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.txtPorcentaje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPedimento = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblCantidad = New Infragistics.Win.Misc.UltraLabel
        Me.txtCantidad = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cmbRecintos = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Auxiliar1 = New AduanaMermasDesperdicios.DS_Auxiliar
        Me.lblRecinto = New Infragistics.Win.Misc.UltraLabel
        Me.lblPedimento = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtobservacionessupervisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCometariosRecinto = New Infragistics.Win.Misc.UltraLabel
        Me.txtReferenciaAduana = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtComentariosSolicitante = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblReferenciaAduana = New Infragistics.Win.Misc.UltraLabel
        Me.lblDescripcion = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UcArchivos1 = New MdlGeneralesEX.ucArchivos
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
        Me.GpoPeriodo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtNidDocEntrada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmbTipoMovimiento = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnBuscarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.txtCodigoDocumentoEntrada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeFin = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeInicio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.gpoDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpoDestino.SuspendLayout()
        CType(Me.txtNoExterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProceso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntidadFederativa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoInterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonsocial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpoDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpoDetalle.SuspendLayout()
        CType(Me.txtpatente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cantidadDeclarada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentariosSolicitante, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GpoPeriodo.SuspendLayout()
        CType(Me.txtNidDocEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoDocumentoEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(911, 42)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UcVehiculos1)
        Me.UltraTabPageControl1.Controls.Add(Me.gpoDestino)
        Me.UltraTabPageControl1.Controls.Add(Me.gpoDetalle)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(75, 1)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(835, 427)
        '
        'UcVehiculos1
        '
        Me.UcVehiculos1.BackColor = System.Drawing.Color.Transparent
        Me.UcVehiculos1.Location = New System.Drawing.Point(11, 270)
        Me.UcVehiculos1.Name = "UcVehiculos1"
        Me.UcVehiculos1.Size = New System.Drawing.Size(643, 153)
        Me.UcVehiculos1.TabIndex = 121
        '
        'gpoDestino
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.gpoDestino.Appearance = Appearance1
        Me.gpoDestino.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Center
        Me.gpoDestino.Controls.Add(Me.txtNoExterior)
        Me.gpoDestino.Controls.Add(Me.txtCP)
        Me.gpoDestino.Controls.Add(Me.UltraLabel13)
        Me.gpoDestino.Controls.Add(Me.txtColonia)
        Me.gpoDestino.Controls.Add(Me.UltraLabel2)
        Me.gpoDestino.Controls.Add(Me.txtProceso)
        Me.gpoDestino.Controls.Add(Me.lblProcesoDestruccion)
        Me.gpoDestino.Controls.Add(Me.txtEntidadFederativa)
        Me.gpoDestino.Controls.Add(Me.txtNoInterior)
        Me.gpoDestino.Controls.Add(Me.UltraLabel12)
        Me.gpoDestino.Controls.Add(Me.UltraLabel7)
        Me.gpoDestino.Controls.Add(Me.txtCiudad)
        Me.gpoDestino.Controls.Add(Me.UltraLabel5)
        Me.gpoDestino.Controls.Add(Me.UltraLabel6)
        Me.gpoDestino.Controls.Add(Me.txtCalle)
        Me.gpoDestino.Controls.Add(Me.UltraLabel4)
        Me.gpoDestino.Controls.Add(Me.txtRazonsocial)
        Me.gpoDestino.Controls.Add(Me.UltraLabel3)
        Me.gpoDestino.Location = New System.Drawing.Point(393, 3)
        Me.gpoDestino.Name = "gpoDestino"
        Me.gpoDestino.Size = New System.Drawing.Size(431, 263)
        Me.gpoDestino.TabIndex = 120
        Me.gpoDestino.Text = "Destino de la Merma y Proceso de Destrucción"
        '
        'txtNoExterior
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtNoExterior.Appearance = Appearance2
        Me.txtNoExterior.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNoExterior.Enabled = False
        Me.txtNoExterior.Location = New System.Drawing.Point(79, 100)
        Me.txtNoExterior.MaskInput = "nnnnn"
        Me.txtNoExterior.Name = "txtNoExterior"
        Me.txtNoExterior.Size = New System.Drawing.Size(75, 21)
        Me.txtNoExterior.TabIndex = 3
        Me.txtNoExterior.Tag = "REQUERIDO"
        '
        'txtCP
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtCP.Appearance = Appearance3
        Me.txtCP.BackColor = System.Drawing.Color.White
        Me.txtCP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCP.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCP.Enabled = False
        Me.txtCP.Location = New System.Drawing.Point(339, 100)
        Me.txtCP.MaxLength = 7
        Me.txtCP.Name = "txtCP"
        Me.txtCP.NullText = "Obligatorio"
        Appearance4.AlphaLevel = CType(200, Short)
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCP.NullTextAppearance = Appearance4
        Me.txtCP.Size = New System.Drawing.Size(78, 21)
        Me.txtCP.TabIndex = 5
        '
        'UltraLabel13
        '
        Me.UltraLabel13.AutoSize = True
        Me.UltraLabel13.Location = New System.Drawing.Point(313, 104)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(20, 14)
        Me.UltraLabel13.TabIndex = 132
        Me.UltraLabel13.Text = "CP"
        '
        'txtColonia
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtColonia.Appearance = Appearance5
        Me.txtColonia.BackColor = System.Drawing.Color.White
        Me.txtColonia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtColonia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtColonia.Enabled = False
        Me.txtColonia.Location = New System.Drawing.Point(97, 75)
        Me.txtColonia.MaxLength = 100
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.NullText = "Obligatorio"
        Appearance6.AlphaLevel = CType(200, Short)
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtColonia.NullTextAppearance = Appearance6
        Me.txtColonia.Size = New System.Drawing.Size(305, 21)
        Me.txtColonia.TabIndex = 2
        '
        'UltraLabel2
        '
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 79)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel2.TabIndex = 130
        Me.UltraLabel2.Text = "Colonia"
        '
        'txtProceso
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtProceso.Appearance = Appearance7
        Me.txtProceso.BackColor = System.Drawing.Color.White
        Me.txtProceso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProceso.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtProceso.Enabled = False
        Me.txtProceso.Location = New System.Drawing.Point(79, 153)
        Me.txtProceso.MaxLength = 1000
        Me.txtProceso.Multiline = True
        Me.txtProceso.Name = "txtProceso"
        Me.txtProceso.NullText = "Obligatorio"
        Appearance8.AlphaLevel = CType(200, Short)
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance8.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtProceso.NullTextAppearance = Appearance8
        Me.txtProceso.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProceso.Size = New System.Drawing.Size(338, 81)
        Me.txtProceso.TabIndex = 7
        '
        'lblProcesoDestruccion
        '
        Me.lblProcesoDestruccion.Location = New System.Drawing.Point(9, 157)
        Me.lblProcesoDestruccion.Name = "lblProcesoDestruccion"
        Me.lblProcesoDestruccion.Size = New System.Drawing.Size(82, 39)
        Me.lblProcesoDestruccion.TabIndex = 128
        Me.lblProcesoDestruccion.Text = "Proceso de Destrucción"
        '
        'txtEntidadFederativa
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Appearance9.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtEntidadFederativa.Appearance = Appearance9
        Me.txtEntidadFederativa.BackColor = System.Drawing.Color.White
        Me.txtEntidadFederativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEntidadFederativa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEntidadFederativa.Enabled = False
        Me.txtEntidadFederativa.Location = New System.Drawing.Point(250, 125)
        Me.txtEntidadFederativa.MaxLength = 50
        Me.txtEntidadFederativa.Name = "txtEntidadFederativa"
        Me.txtEntidadFederativa.NullText = "Obligatorio"
        Appearance10.AlphaLevel = CType(200, Short)
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance10.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEntidadFederativa.NullTextAppearance = Appearance10
        Me.txtEntidadFederativa.Size = New System.Drawing.Size(125, 21)
        Me.txtEntidadFederativa.TabIndex = 6
        '
        'txtNoInterior
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Appearance11.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtNoInterior.Appearance = Appearance11
        Me.txtNoInterior.BackColor = System.Drawing.Color.White
        Me.txtNoInterior.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNoInterior.Enabled = False
        Me.txtNoInterior.Location = New System.Drawing.Point(228, 100)
        Me.txtNoInterior.MaxLength = 5
        Me.txtNoInterior.Name = "txtNoInterior"
        Appearance12.AlphaLevel = CType(200, Short)
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance12.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNoInterior.NullTextAppearance = Appearance12
        Me.txtNoInterior.Size = New System.Drawing.Size(78, 21)
        Me.txtNoInterior.TabIndex = 4
        '
        'UltraLabel12
        '
        Me.UltraLabel12.AutoSize = True
        Me.UltraLabel12.Location = New System.Drawing.Point(198, 129)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(39, 14)
        Me.UltraLabel12.TabIndex = 126
        Me.UltraLabel12.Text = "Estado"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(160, 104)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(60, 14)
        Me.UltraLabel7.TabIndex = 126
        Me.UltraLabel7.Text = "No. Interior"
        '
        'txtCiudad
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Appearance13.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtCiudad.Appearance = Appearance13
        Me.txtCiudad.BackColor = System.Drawing.Color.White
        Me.txtCiudad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCiudad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCiudad.Enabled = False
        Me.txtCiudad.Location = New System.Drawing.Point(61, 125)
        Me.txtCiudad.MaxLength = 50
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.NullText = "Obligatorio"
        Appearance14.AlphaLevel = CType(200, Short)
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance14.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCiudad.NullTextAppearance = Appearance14
        Me.txtCiudad.Size = New System.Drawing.Size(125, 21)
        Me.txtCiudad.TabIndex = 5
        '
        'UltraLabel5
        '
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 129)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(40, 14)
        Me.UltraLabel5.TabIndex = 124
        Me.UltraLabel5.Text = "Ciudad"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(12, 104)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(61, 14)
        Me.UltraLabel6.TabIndex = 124
        Me.UltraLabel6.Text = "No.Exterior"
        '
        'txtCalle
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Appearance15.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtCalle.Appearance = Appearance15
        Me.txtCalle.BackColor = System.Drawing.Color.White
        Me.txtCalle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCalle.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCalle.Enabled = False
        Me.txtCalle.Location = New System.Drawing.Point(97, 52)
        Me.txtCalle.MaxLength = 100
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.NullText = "Obligatorio"
        Appearance16.AlphaLevel = CType(200, Short)
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance16.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCalle.NullTextAppearance = Appearance16
        Me.txtCalle.Size = New System.Drawing.Size(305, 21)
        Me.txtCalle.TabIndex = 1
        '
        'UltraLabel4
        '
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 56)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(30, 14)
        Me.UltraLabel4.TabIndex = 122
        Me.UltraLabel4.Text = "Calle"
        '
        'txtRazonsocial
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Appearance17.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtRazonsocial.Appearance = Appearance17
        Me.txtRazonsocial.BackColor = System.Drawing.Color.White
        Me.txtRazonsocial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRazonsocial.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRazonsocial.Enabled = False
        Me.txtRazonsocial.Location = New System.Drawing.Point(97, 24)
        Me.txtRazonsocial.MaxLength = 150
        Me.txtRazonsocial.Name = "txtRazonsocial"
        Me.txtRazonsocial.NullText = "Obligatorio"
        Appearance18.AlphaLevel = CType(200, Short)
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance18.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRazonsocial.NullTextAppearance = Appearance18
        Me.txtRazonsocial.Size = New System.Drawing.Size(305, 21)
        Me.txtRazonsocial.TabIndex = 0
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 21)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel3.TabIndex = 120
        Me.UltraLabel3.Text = "Razón Social / Persona Fisica"
        '
        'gpoDetalle
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.gpoDetalle.Appearance = Appearance19
        Me.gpoDetalle.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Center
        Me.gpoDetalle.Controls.Add(Me.txtpatente)
        Me.gpoDetalle.Controls.Add(Me.lblpatente)
        Me.gpoDetalle.Controls.Add(Me.txtdescripcion)
        Me.gpoDetalle.Controls.Add(Me.UltraLabel18)
        Me.gpoDetalle.Controls.Add(Me.UltraLabel17)
        Me.gpoDetalle.Controls.Add(Me.UltraLabel16)
        Me.gpoDetalle.Controls.Add(Me.UltraLabel15)
        Me.gpoDetalle.Controls.Add(Me.UltraLabel14)
        Me.gpoDetalle.Controls.Add(Me.cantidadDeclarada)
        Me.gpoDetalle.Controls.Add(Me.UltraLabel1)
        Me.gpoDetalle.Controls.Add(Me.txtPorcentaje)
        Me.gpoDetalle.Controls.Add(Me.txtPedimento)
        Me.gpoDetalle.Controls.Add(Me.lblCantidad)
        Me.gpoDetalle.Controls.Add(Me.txtCantidad)
        Me.gpoDetalle.Controls.Add(Me.cmbRecintos)
        Me.gpoDetalle.Controls.Add(Me.lblRecinto)
        Me.gpoDetalle.Controls.Add(Me.lblPedimento)
        Me.gpoDetalle.Location = New System.Drawing.Point(11, 2)
        Me.gpoDetalle.Name = "gpoDetalle"
        Me.gpoDetalle.Size = New System.Drawing.Size(374, 264)
        Me.gpoDetalle.TabIndex = 38
        Me.gpoDetalle.Text = "Información del Trámite"
        '
        'txtpatente
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorDisabled = System.Drawing.Color.White
        Appearance20.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtpatente.Appearance = Appearance20
        Me.txtpatente.BackColor = System.Drawing.Color.White
        Me.txtpatente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpatente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtpatente.Enabled = False
        Me.txtpatente.Location = New System.Drawing.Point(107, 26)
        Me.txtpatente.MaxLength = 50
        Me.txtpatente.Name = "txtpatente"
        Me.txtpatente.NullText = "Obligatorio"
        Appearance21.AlphaLevel = CType(200, Short)
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance21.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpatente.NullTextAppearance = Appearance21
        Me.txtpatente.Size = New System.Drawing.Size(78, 21)
        Me.txtpatente.TabIndex = 133
        '
        'lblpatente
        '
        Me.lblpatente.AutoSize = True
        Me.lblpatente.Location = New System.Drawing.Point(7, 29)
        Me.lblpatente.Name = "lblpatente"
        Me.lblpatente.Size = New System.Drawing.Size(99, 14)
        Me.lblpatente.TabIndex = 132
        Me.lblpatente.Text = "Patente Solicitante"
        '
        'txtdescripcion
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorDisabled = System.Drawing.Color.White
        Appearance22.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtdescripcion.Appearance = Appearance22
        Me.txtdescripcion.BackColor = System.Drawing.Color.White
        Me.txtdescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdescripcion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtdescripcion.Enabled = False
        Me.txtdescripcion.Location = New System.Drawing.Point(118, 192)
        Me.txtdescripcion.MaxLength = 1000
        Me.txtdescripcion.Multiline = True
        Me.txtdescripcion.Name = "txtdescripcion"
        Me.txtdescripcion.NullText = "Obligatorio"
        Appearance23.AlphaLevel = CType(200, Short)
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance23.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdescripcion.NullTextAppearance = Appearance23
        Me.txtdescripcion.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtdescripcion.Size = New System.Drawing.Size(250, 65)
        Me.txtdescripcion.TabIndex = 5
        '
        'UltraLabel18
        '
        Me.UltraLabel18.Location = New System.Drawing.Point(7, 211)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(105, 27)
        Me.UltraLabel18.TabIndex = 130
        Me.UltraLabel18.Text = "Descripción de la Mercancía"
        '
        'UltraLabel17
        '
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel17.Appearance = Appearance24
        Me.UltraLabel17.AutoSize = True
        Me.UltraLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.UltraLabel17.Location = New System.Drawing.Point(223, 168)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(14, 14)
        Me.UltraLabel17.TabIndex = 122
        Me.UltraLabel17.Text = "%"
        '
        'UltraLabel16
        '
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel16.Appearance = Appearance25
        Me.UltraLabel16.AutoSize = True
        Me.UltraLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.UltraLabel16.Location = New System.Drawing.Point(220, 137)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(57, 14)
        Me.UltraLabel16.TabIndex = 121
        Me.UltraLabel16.Text = "Toneladas"
        '
        'UltraLabel15
        '
        Appearance26.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel15.Appearance = Appearance26
        Me.UltraLabel15.AutoSize = True
        Me.UltraLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.UltraLabel15.Location = New System.Drawing.Point(220, 110)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(57, 14)
        Me.UltraLabel15.TabIndex = 120
        Me.UltraLabel15.Text = "Toneladas"
        '
        'UltraLabel14
        '
        Me.UltraLabel14.Location = New System.Drawing.Point(7, 106)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(111, 25)
        Me.UltraLabel14.TabIndex = 119
        Me.UltraLabel14.Text = "Cantidad Declarada en BL"
        '
        'cantidadDeclarada
        '
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.BackColorDisabled = System.Drawing.Color.White
        Appearance27.ForeColorDisabled = System.Drawing.Color.Gray
        Me.cantidadDeclarada.Appearance = Appearance27
        Me.cantidadDeclarada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cantidadDeclarada.Enabled = False
        Me.cantidadDeclarada.Location = New System.Drawing.Point(118, 109)
        Me.cantidadDeclarada.MaskInput = "{LOC}nn,nnn,nnn"
        Me.cantidadDeclarada.MinValue = 0
        Me.cantidadDeclarada.Name = "cantidadDeclarada"
        Me.cantidadDeclarada.Size = New System.Drawing.Size(100, 21)
        Me.cantidadDeclarada.TabIndex = 2
        Me.cantidadDeclarada.Tag = "REQUERIDO"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(7, 160)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(111, 25)
        Me.UltraLabel1.TabIndex = 119
        Me.UltraLabel1.Text = "Porcentaje que Representa del Total"
        '
        'txtPorcentaje
        '
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColorDisabled = System.Drawing.Color.White
        Appearance28.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtPorcentaje.Appearance = Appearance28
        Me.txtPorcentaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPorcentaje.Enabled = False
        Me.txtPorcentaje.Location = New System.Drawing.Point(118, 163)
        Me.txtPorcentaje.MaskInput = "{LOC}nnn.nn"
        Me.txtPorcentaje.MaxValue = 100
        Me.txtPorcentaje.MinValue = 0
        Me.txtPorcentaje.Name = "txtPorcentaje"
        Me.txtPorcentaje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPorcentaje.Size = New System.Drawing.Size(100, 21)
        Me.txtPorcentaje.TabIndex = 4
        Me.txtPorcentaje.Tag = "REQUERIDO"
        '
        'txtPedimento
        '
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BackColorDisabled = System.Drawing.Color.White
        Appearance29.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtPedimento.Appearance = Appearance29
        Me.txtPedimento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPedimento.Enabled = False
        Me.txtPedimento.Location = New System.Drawing.Point(118, 81)
        Me.txtPedimento.MaskInput = "nnnnnnnnn"
        Me.txtPedimento.MinValue = 0
        Me.txtPedimento.Name = "txtPedimento"
        Me.txtPedimento.Size = New System.Drawing.Size(100, 21)
        Me.txtPedimento.TabIndex = 1
        Me.txtPedimento.Tag = "REQUERIDO"
        '
        'lblCantidad
        '
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCantidad.Appearance = Appearance30
        Me.lblCantidad.AutoSize = True
        Me.lblCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCantidad.Location = New System.Drawing.Point(7, 137)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(50, 14)
        Me.lblCantidad.TabIndex = 116
        Me.lblCantidad.Text = "Cantidad"
        '
        'txtCantidad
        '
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColorDisabled = System.Drawing.Color.White
        Appearance31.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtCantidad.Appearance = Appearance31
        Me.txtCantidad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCantidad.Enabled = False
        Me.txtCantidad.Location = New System.Drawing.Point(118, 133)
        Me.txtCantidad.MaskInput = "{LOC}nn,nnn,nnn"
        Me.txtCantidad.MinValue = 0
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(100, 21)
        Me.txtCantidad.TabIndex = 3
        Me.txtCantidad.Tag = "REQUERIDO"
        '
        'cmbRecintos
        '
        Appearance32.BackColor = System.Drawing.Color.White
        Appearance32.BackColorDisabled = System.Drawing.Color.White
        Appearance32.ForeColorDisabled = System.Drawing.Color.Gray
        Me.cmbRecintos.Appearance = Appearance32
        Me.cmbRecintos.AutoEdit = False
        Me.cmbRecintos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRecintos.DataSource = Me.BindingSource1
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.Appearance = Appearance33
        Me.cmbRecintos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance34.ImageBackground = CType(resources.GetObject("Appearance34.ImageBackground"), System.Drawing.Image)
        Appearance34.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance34.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance34
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BorderColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Appearance = Appearance35
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 2
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 3
        UltraGridColumn23.Width = 300
        UltraGridColumn24.Header.VisiblePosition = 1
        UltraGridColumn24.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        Me.cmbRecintos.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmbRecintos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance36.FontData.Name = "Trebuchet MS"
        Appearance36.FontData.SizeInPoints = 9.0!
        Appearance36.ForeColor = System.Drawing.Color.White
        Appearance36.TextHAlignAsString = "Right"
        Me.cmbRecintos.DisplayLayout.CaptionAppearance = Appearance36
        Me.cmbRecintos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Trebuchet MS"
        Appearance37.FontData.SizeInPoints = 10.0!
        Appearance37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance37.ImageBackground = CType(resources.GetObject("Appearance37.ImageBackground"), System.Drawing.Image)
        Appearance37.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance37.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.GroupByBox.Appearance = Appearance37
        Me.cmbRecintos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.CardAreaAppearance = Appearance38
        Appearance39.BorderColor = System.Drawing.Color.Transparent
        Appearance39.FontData.Name = "Verdana"
        Me.cmbRecintos.DisplayLayout.Override.CellAppearance = Appearance39
        Appearance40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance40.ImageBackground = CType(resources.GetObject("Appearance40.ImageBackground"), System.Drawing.Image)
        Appearance40.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance40.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.CellButtonAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.Override.FilterCellAppearance = Appearance41
        Appearance42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance42.ImageBackground = CType(resources.GetObject("Appearance42.ImageBackground"), System.Drawing.Image)
        Appearance42.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbRecintos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance43.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmbRecintos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance43
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Trebuchet MS"
        Appearance44.FontData.SizeInPoints = 10.0!
        Appearance44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance44.ImageBackground = CType(resources.GetObject("Appearance44.ImageBackground"), System.Drawing.Image)
        Appearance44.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance44.TextHAlignAsString = "Left"
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmbRecintos.DisplayLayout.Override.HeaderAppearance = Appearance44
        Me.cmbRecintos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance45.BorderColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.RowAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Override.RowSelectorAppearance = Appearance46
        Appearance47.BorderColor = System.Drawing.Color.Transparent
        Appearance47.ForeColor = System.Drawing.Color.Black
        Me.cmbRecintos.DisplayLayout.Override.SelectedCellAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Transparent
        Appearance48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance48.ImageBackground = CType(resources.GetObject("Appearance48.ImageBackground"), System.Drawing.Image)
        Appearance48.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance48.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.SelectedRowAppearance = Appearance48
        Appearance49.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance49.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance49
        Appearance50.ImageBackground = CType(resources.GetObject("Appearance50.ImageBackground"), System.Drawing.Image)
        Appearance50.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance50
        Appearance51.ImageBackground = CType(resources.GetObject("Appearance51.ImageBackground"), System.Drawing.Image)
        Appearance51.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance51.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance51
        Appearance52.ImageBackground = CType(resources.GetObject("Appearance52.ImageBackground"), System.Drawing.Image)
        Appearance52.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance52
        Appearance53.ImageBackground = CType(resources.GetObject("Appearance53.ImageBackground"), System.Drawing.Image)
        Appearance53.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance53.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance53
        Me.cmbRecintos.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.cmbRecintos.DisplayMember = "RAZONSOCIAL"
        Me.cmbRecintos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRecintos.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbRecintos.Enabled = False
        Me.cmbRecintos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbRecintos.Location = New System.Drawing.Point(67, 53)
        Me.cmbRecintos.MaxLength = 150
        Me.cmbRecintos.Name = "cmbRecintos"
        Me.cmbRecintos.NullText = "Seleccione el Recinto"
        Me.cmbRecintos.Size = New System.Drawing.Size(288, 22)
        Me.cmbRecintos.TabIndex = 0
        Me.cmbRecintos.Tag = "REQUERIDO"
        Me.cmbRecintos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbRecintos.ValueMember = "NID"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "RECINTOS"
        Me.BindingSource1.DataSource = Me.DS_Auxiliar1
        '
        'DS_Auxiliar1
        '
        Me.DS_Auxiliar1.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblRecinto
        '
        Appearance54.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblRecinto.Appearance = Appearance54
        Me.lblRecinto.AutoSize = True
        Me.lblRecinto.Location = New System.Drawing.Point(7, 59)
        Me.lblRecinto.Name = "lblRecinto"
        Me.lblRecinto.Size = New System.Drawing.Size(43, 14)
        Me.lblRecinto.TabIndex = 50
        Me.lblRecinto.Text = "Recinto"
        '
        'lblPedimento
        '
        Me.lblPedimento.AutoSize = True
        Me.lblPedimento.Location = New System.Drawing.Point(7, 84)
        Me.lblPedimento.Name = "lblPedimento"
        Me.lblPedimento.Size = New System.Drawing.Size(58, 14)
        Me.lblPedimento.TabIndex = 9
        Me.lblPedimento.Text = "Pedimento"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtobservacionessupervisor)
        Me.UltraTabPageControl2.Controls.Add(Me.lblCometariosRecinto)
        Me.UltraTabPageControl2.Controls.Add(Me.txtReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.txtComentariosSolicitante)
        Me.UltraTabPageControl2.Controls.Add(Me.lblReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.lblDescripcion)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(835, 427)
        '
        'txtobservacionessupervisor
        '
        Appearance55.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobservacionessupervisor.Appearance = Appearance55
        Me.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtobservacionessupervisor.Enabled = False
        Me.txtobservacionessupervisor.Location = New System.Drawing.Point(32, 286)
        Me.txtobservacionessupervisor.Multiline = True
        Me.txtobservacionessupervisor.Name = "txtobservacionessupervisor"
        Me.txtobservacionessupervisor.NullText = "No hay comentarios"
        Appearance56.AlphaLevel = CType(200, Short)
        Appearance56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance56.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtobservacionessupervisor.NullTextAppearance = Appearance56
        Me.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobservacionessupervisor.Size = New System.Drawing.Size(496, 78)
        Me.txtobservacionessupervisor.TabIndex = 2
        '
        'lblCometariosRecinto
        '
        Appearance57.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCometariosRecinto.Appearance = Appearance57
        Me.lblCometariosRecinto.AutoSize = True
        Me.lblCometariosRecinto.Location = New System.Drawing.Point(31, 270)
        Me.lblCometariosRecinto.Name = "lblCometariosRecinto"
        Me.lblCometariosRecinto.Size = New System.Drawing.Size(159, 14)
        Me.lblCometariosRecinto.TabIndex = 46
        Me.lblCometariosRecinto.Text = "Comentarios de Fiscal Aduana"
        '
        'txtReferenciaAduana
        '
        Appearance58.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtReferenciaAduana.Appearance = Appearance58
        Me.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtReferenciaAduana.Enabled = False
        Me.txtReferenciaAduana.Location = New System.Drawing.Point(33, 167)
        Me.txtReferenciaAduana.Multiline = True
        Me.txtReferenciaAduana.Name = "txtReferenciaAduana"
        Me.txtReferenciaAduana.NullText = "No hay comentarios"
        Appearance59.AlphaLevel = CType(200, Short)
        Appearance59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance59.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReferenciaAduana.NullTextAppearance = Appearance59
        Me.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferenciaAduana.Size = New System.Drawing.Size(496, 78)
        Me.txtReferenciaAduana.TabIndex = 1
        '
        'txtComentariosSolicitante
        '
        Appearance60.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtComentariosSolicitante.Appearance = Appearance60
        Me.txtComentariosSolicitante.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentariosSolicitante.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComentariosSolicitante.Location = New System.Drawing.Point(34, 49)
        Me.txtComentariosSolicitante.Multiline = True
        Me.txtComentariosSolicitante.Name = "txtComentariosSolicitante"
        Me.txtComentariosSolicitante.NullText = "No hay comentarios"
        Appearance61.AlphaLevel = CType(200, Short)
        Appearance61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance61.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtComentariosSolicitante.NullTextAppearance = Appearance61
        Me.txtComentariosSolicitante.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentariosSolicitante.Size = New System.Drawing.Size(496, 78)
        Me.txtComentariosSolicitante.TabIndex = 0
        '
        'lblReferenciaAduana
        '
        Appearance62.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblReferenciaAduana.Appearance = Appearance62
        Me.lblReferenciaAduana.AutoSize = True
        Me.lblReferenciaAduana.Location = New System.Drawing.Point(32, 150)
        Me.lblReferenciaAduana.Name = "lblReferenciaAduana"
        Me.lblReferenciaAduana.Size = New System.Drawing.Size(111, 14)
        Me.lblReferenciaAduana.TabIndex = 34
        Me.lblReferenciaAduana.Text = "Comentarios Aduana"
        '
        'lblDescripcion
        '
        Appearance63.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblDescripcion.Appearance = Appearance63
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(33, 33)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(198, 14)
        Me.lblDescripcion.TabIndex = 25
        Me.lblDescripcion.Text = "Comentarios Solicitante o Justificación"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UcArchivos1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(835, 427)
        '
        'UcArchivos1
        '
        Me.UcArchivos1.BackColor = System.Drawing.Color.Transparent
        Me.UcArchivos1.Location = New System.Drawing.Point(24, 18)
        Me.UcArchivos1.Name = "UcArchivos1"
        Me.UcArchivos1.Size = New System.Drawing.Size(798, 338)
        Me.UcArchivos1.TabIndex = 38
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.lstCodigos)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(6, 46)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(491, 78)
        Me.grpEncabezado.TabIndex = 37
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(34, 23)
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
        Me.dtpFechaDeCreacion.ReadOnly = True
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
        Me.txtEstado.ReadOnly = True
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
        Me.txtEmisor.ReadOnly = True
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
        Me.txtCodigo.ReadOnly = True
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
        'GpoPeriodo
        '
        Me.GpoPeriodo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.GpoPeriodo.Appearance = Appearance64
        Me.GpoPeriodo.Controls.Add(Me.txtNidDocEntrada)
        Me.GpoPeriodo.Controls.Add(Me.cmbTipoMovimiento)
        Me.GpoPeriodo.Controls.Add(Me.btnBuscarDocumento)
        Me.GpoPeriodo.Controls.Add(Me.txtCodigoDocumentoEntrada)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel11)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel9)
        Me.GpoPeriodo.Controls.Add(Me.dtpFechaDeFin)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel8)
        Me.GpoPeriodo.Controls.Add(Me.dtpFechaDeInicio)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel10)
        Me.GpoPeriodo.Location = New System.Drawing.Point(503, 48)
        Me.GpoPeriodo.Name = "GpoPeriodo"
        Me.GpoPeriodo.Size = New System.Drawing.Size(403, 101)
        Me.GpoPeriodo.TabIndex = 43
        Me.GpoPeriodo.Text = "Tipo de Solicitud y Vigencia"
        '
        'txtNidDocEntrada
        '
        Appearance65.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNidDocEntrada.Appearance = Appearance65
        Me.txtNidDocEntrada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNidDocEntrada.Enabled = False
        Me.txtNidDocEntrada.Location = New System.Drawing.Point(304, 70)
        Me.txtNidDocEntrada.Name = "txtNidDocEntrada"
        Me.txtNidDocEntrada.ReadOnly = True
        Me.txtNidDocEntrada.Size = New System.Drawing.Size(37, 21)
        Me.txtNidDocEntrada.TabIndex = 82
        Me.txtNidDocEntrada.Visible = False
        '
        'cmbTipoMovimiento
        '
        Me.cmbTipoMovimiento.AutoComplete = True
        Me.cmbTipoMovimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoMovimiento.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cmbTipoMovimiento.Enabled = False
        ValueListItem1.DataValue = CType(1, Decimal)
        ValueListItem1.DisplayText = "Entrada"
        ValueListItem2.DataValue = CType(2, Decimal)
        ValueListItem2.DisplayText = "Salida"
        ValueListItem3.DataValue = CType(3, Decimal)
        ValueListItem3.DisplayText = "Entrada-Salida"
        ValueListItem4.DataValue = "4"
        ValueListItem4.DisplayText = "Salida sin Entrada Registrada"
        Me.cmbTipoMovimiento.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.cmbTipoMovimiento.LimitToList = True
        Me.cmbTipoMovimiento.Location = New System.Drawing.Point(81, 44)
        Me.cmbTipoMovimiento.Name = "cmbTipoMovimiento"
        Me.cmbTipoMovimiento.NullText = "Seleccione el Tipo de Trámite"
        Me.cmbTipoMovimiento.ShowOverflowIndicator = True
        Me.cmbTipoMovimiento.Size = New System.Drawing.Size(179, 21)
        Me.cmbTipoMovimiento.TabIndex = 2
        '
        'btnBuscarDocumento
        '
        Me.btnBuscarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        Me.btnBuscarDocumento.Location = New System.Drawing.Point(265, 67)
        Me.btnBuscarDocumento.Name = "btnBuscarDocumento"
        Me.btnBuscarDocumento.Size = New System.Drawing.Size(28, 25)
        Me.btnBuscarDocumento.TabIndex = 4
        Me.btnBuscarDocumento.Text = "?"
        Me.btnBuscarDocumento.Visible = False
        '
        'txtCodigoDocumentoEntrada
        '
        Appearance66.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtCodigoDocumentoEntrada.Appearance = Appearance66
        Me.txtCodigoDocumentoEntrada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigoDocumentoEntrada.Enabled = False
        Me.txtCodigoDocumentoEntrada.Location = New System.Drawing.Point(81, 70)
        Me.txtCodigoDocumentoEntrada.Name = "txtCodigoDocumentoEntrada"
        Me.txtCodigoDocumentoEntrada.ReadOnly = True
        Me.txtCodigoDocumentoEntrada.Size = New System.Drawing.Size(179, 21)
        Me.txtCodigoDocumentoEntrada.TabIndex = 3
        Me.txtCodigoDocumentoEntrada.Visible = False
        '
        'UltraLabel11
        '
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(6, 74)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(77, 14)
        Me.UltraLabel11.TabIndex = 79
        Me.UltraLabel11.Text = "Docto.Entrada"
        Me.UltraLabel11.Visible = False
        '
        'UltraLabel9
        '
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(6, 49)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(68, 14)
        Me.UltraLabel9.TabIndex = 78
        Me.UltraLabel9.Text = "Tipo Tramite"
        '
        'dtpFechaDeFin
        '
        Me.dtpFechaDeFin.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeFin.Enabled = False
        Me.dtpFechaDeFin.Location = New System.Drawing.Point(304, 18)
        Me.dtpFechaDeFin.Name = "dtpFechaDeFin"
        Me.dtpFechaDeFin.Size = New System.Drawing.Size(78, 21)
        Me.dtpFechaDeFin.TabIndex = 1
        Me.dtpFechaDeFin.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeFin.Visible = False
        '
        'UltraLabel8
        '
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(278, 21)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(13, 14)
        Me.UltraLabel8.TabIndex = 10
        Me.UltraLabel8.Text = "al "
        Me.UltraLabel8.Visible = False
        '
        'dtpFechaDeInicio
        '
        Me.dtpFechaDeInicio.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeInicio.Enabled = False
        Me.dtpFechaDeInicio.Location = New System.Drawing.Point(114, 17)
        Me.dtpFechaDeInicio.Name = "dtpFechaDeInicio"
        Me.dtpFechaDeInicio.Size = New System.Drawing.Size(146, 21)
        Me.dtpFechaDeInicio.TabIndex = 0
        Me.dtpFechaDeInicio.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel10
        '
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(7, 22)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(101, 14)
        Me.UltraLabel10.TabIndex = 2
        Me.UltraLabel10.Text = "Fecha Programada"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 155)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl1.Size = New System.Drawing.Size(911, 429)
        Me.UltraTabControl1.TabIndex = 44
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab5.TabPage = Me.UltraTabPageControl1
        UltraTab5.Text = "Detalle"
        UltraTab6.TabPage = Me.UltraTabPageControl2
        UltraTab6.Text = "Seguimiento"
        UltraTab7.TabPage = Me.UltraTabPageControl3
        UltraTab7.Text = "Archivos"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab6, UltraTab7})
        Me.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(835, 427)
        '
        'DocumentoMermasDesperdicios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(911, 584)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.GpoPeriodo)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Name = "DocumentoMermasDesperdicios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Trámite de Entrada y Salida de Mermas y Desperdicios"
        Me.Controls.SetChildIndex(Me.grpEncabezado, 0)
        Me.Controls.SetChildIndex(Me.BarraSuperior1, 0)
        Me.Controls.SetChildIndex(Me.GpoPeriodo, 0)
        Me.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.gpoDestino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpoDestino.ResumeLayout(False)
        Me.gpoDestino.PerformLayout()
        CType(Me.txtNoExterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProceso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntidadFederativa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoInterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonsocial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpoDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpoDetalle.ResumeLayout(False)
        Me.gpoDetalle.PerformLayout()
        CType(Me.txtpatente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cantidadDeclarada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentariosSolicitante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GpoPeriodo.ResumeLayout(False)
        Me.GpoPeriodo.PerformLayout()
        CType(Me.txtNidDocEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoDocumentoEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
