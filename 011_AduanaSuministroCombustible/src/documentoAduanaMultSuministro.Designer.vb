Partial Class documentoAduanaMultSuministro
    Inherits MdlGeneralesEX.DefaultForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoAduanaMultSuministro))
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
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
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPO_COMBUSTIBLE", -1)
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtNidBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNidMuelle = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grupBuqueSuministra = New System.Windows.Forms.GroupBox
        Me.txtNidBuqueSuministra = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtBuqueSuministra = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarSuministra = New Infragistics.Win.Misc.UltraButton
        Me.txtViajeSuministra = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UcVehiculos1 = New MdlGeneralesEX.ucVehiculos
        Me.cmbSuministro = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txtCapacidad = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.txtDescMerc = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.txtMuelle = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCantidad = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtobservacionessupervisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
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
        Me.Archivos1 = New MdlGeneralesEX.archivos
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.GpoPeriodo = New Infragistics.Win.Misc.UltraGroupBox
        Me.cmbTipoMovimiento = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.fechaFin = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.fechaInicio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.cmbCombustible = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DS_Auxiliar = New AduanaSuministroCombustible.DS_Auxiliar
        Me.DS_Auxiliar1 = New AduanaSuministroCombustible.DS_Auxiliar
        Me.COMBUSTIBLEBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.ARCHIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RECINTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RelacionVehiculosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSAuxiliar1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.txtNidBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidMuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grupBuqueSuministra.SuspendLayout()
        CType(Me.txtNidBuqueSuministra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuqueSuministra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViajeSuministra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSuministro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCapacidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescMerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Archivos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GpoPeriodo.SuspendLayout()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCombustible, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMBUSTIBLEBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelacionVehiculosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSAuxiliar1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(805, 42)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.cmbCombustible)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNidBuque)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNidMuelle)
        Me.UltraTabPageControl1.Controls.Add(Me.grupBuqueSuministra)
        Me.UltraTabPageControl1.Controls.Add(Me.UcVehiculos1)
        Me.UltraTabPageControl1.Controls.Add(Me.cmbSuministro)
        Me.UltraTabPageControl1.Controls.Add(Me.txtCapacidad)
        Me.UltraTabPageControl1.Controls.Add(Me.txtViaje)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.txtDescMerc)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl1.Controls.Add(Me.btnBuscarDocumento)
        Me.UltraTabPageControl1.Controls.Add(Me.txtMuelle)
        Me.UltraTabPageControl1.Controls.Add(Me.txtBuque)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.txtCantidad)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(75, 1)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(729, 388)
        '
        'txtNidBuque
        '
        Me.txtNidBuque.Location = New System.Drawing.Point(386, 41)
        Me.txtNidBuque.Name = "txtNidBuque"
        Me.txtNidBuque.Size = New System.Drawing.Size(16, 21)
        Me.txtNidBuque.TabIndex = 86
        Me.txtNidBuque.Visible = False
        '
        'txtNidMuelle
        '
        Me.txtNidMuelle.Location = New System.Drawing.Point(578, 41)
        Me.txtNidMuelle.Name = "txtNidMuelle"
        Me.txtNidMuelle.Size = New System.Drawing.Size(16, 21)
        Me.txtNidMuelle.TabIndex = 90
        Me.txtNidMuelle.Visible = False
        '
        'grupBuqueSuministra
        '
        Me.grupBuqueSuministra.Controls.Add(Me.txtNidBuqueSuministra)
        Me.grupBuqueSuministra.Controls.Add(Me.txtBuqueSuministra)
        Me.grupBuqueSuministra.Controls.Add(Me.UltraLabel11)
        Me.grupBuqueSuministra.Controls.Add(Me.btnBuscarSuministra)
        Me.grupBuqueSuministra.Controls.Add(Me.txtViajeSuministra)
        Me.grupBuqueSuministra.Controls.Add(Me.UltraLabel10)
        Me.grupBuqueSuministra.Location = New System.Drawing.Point(15, 220)
        Me.grupBuqueSuministra.Name = "grupBuqueSuministra"
        Me.grupBuqueSuministra.Size = New System.Drawing.Size(579, 85)
        Me.grupBuqueSuministra.TabIndex = 85
        Me.grupBuqueSuministra.TabStop = False
        Me.grupBuqueSuministra.Text = "BuqueSuministra"
        Me.grupBuqueSuministra.Visible = False
        '
        'txtNidBuqueSuministra
        '
        Me.txtNidBuqueSuministra.Location = New System.Drawing.Point(280, 30)
        Me.txtNidBuqueSuministra.Name = "txtNidBuqueSuministra"
        Me.txtNidBuqueSuministra.Size = New System.Drawing.Size(16, 21)
        Me.txtNidBuqueSuministra.TabIndex = 89
        Me.txtNidBuqueSuministra.Visible = False
        '
        'txtBuqueSuministra
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtBuqueSuministra.Appearance = Appearance17
        Me.txtBuqueSuministra.Location = New System.Drawing.Point(46, 30)
        Me.txtBuqueSuministra.Name = "txtBuqueSuministra"
        Me.txtBuqueSuministra.ReadOnly = True
        Me.txtBuqueSuministra.Size = New System.Drawing.Size(194, 21)
        Me.txtBuqueSuministra.TabIndex = 87
        '
        'UltraLabel11
        '
        Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel11.Appearance = Appearance18
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(9, 33)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(37, 14)
        Me.UltraLabel11.TabIndex = 86
        Me.UltraLabel11.Text = "Buque"
        '
        'btnBuscarSuministra
        '
        Appearance19.Image = My.Resources.Resources.Buscar32
        Appearance19.ImageBackground = My.Resources.Resources.Buscar32
        Me.btnBuscarSuministra.Appearance = Appearance19
        Me.btnBuscarSuministra.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btnBuscarSuministra.Enabled = False
        Me.btnBuscarSuministra.Location = New System.Drawing.Point(246, 30)
        Me.btnBuscarSuministra.Name = "btnBuscarSuministra"
        Me.btnBuscarSuministra.Size = New System.Drawing.Size(28, 25)
        Me.btnBuscarSuministra.TabIndex = 10
        '
        'txtViajeSuministra
        '
        Me.txtViajeSuministra.Location = New System.Drawing.Point(338, 33)
        Me.txtViajeSuministra.Name = "txtViajeSuministra"
        Me.txtViajeSuministra.Size = New System.Drawing.Size(92, 21)
        Me.txtViajeSuministra.TabIndex = 87
        Me.txtViajeSuministra.Visible = False
        '
        'UltraLabel10
        '
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel10.Appearance = Appearance20
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(303, 33)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel10.TabIndex = 86
        Me.UltraLabel10.Text = "Viaje"
        Me.UltraLabel10.Visible = False
        '
        'UcVehiculos1
        '
        Me.UcVehiculos1.BackColor = System.Drawing.Color.Transparent
        Me.UcVehiculos1.Location = New System.Drawing.Point(15, 212)
        Me.UcVehiculos1.Name = "UcVehiculos1"
        Me.UcVehiculos1.Size = New System.Drawing.Size(579, 154)
        Me.UcVehiculos1.TabIndex = 87
        Me.UcVehiculos1.Visible = False
        '
        'cmbSuministro
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbSuministro.Appearance = Appearance44
        Me.cmbSuministro.AutoComplete = True
        Me.cmbSuministro.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmbSuministro.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem1.DataValue = "1"
        ValueListItem1.DisplayText = "Terrestre"
        ValueListItem2.DataValue = "2"
        ValueListItem2.DisplayText = "Maritima"
        Me.cmbSuministro.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.cmbSuministro.LimitToList = True
        Me.cmbSuministro.Location = New System.Drawing.Point(444, 97)
        Me.cmbSuministro.Name = "cmbSuministro"
        Me.cmbSuministro.ShowOverflowIndicator = True
        Me.cmbSuministro.Size = New System.Drawing.Size(128, 21)
        Me.cmbSuministro.TabIndex = 9
        '
        'txtCapacidad
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtCapacidad.Appearance = Appearance3
        Me.txtCapacidad.Location = New System.Drawing.Point(15, 97)
        Me.txtCapacidad.Name = "txtCapacidad"
        Me.txtCapacidad.Size = New System.Drawing.Size(101, 21)
        Me.txtCapacidad.TabIndex = 6
        '
        'txtViaje
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtViaje.Appearance = Appearance4
        Me.txtViaje.Enabled = False
        Me.txtViaje.Location = New System.Drawing.Point(15, 42)
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.ReadOnly = True
        Me.txtViaje.Size = New System.Drawing.Size(101, 21)
        Me.txtViaje.TabIndex = 2
        '
        'UltraLabel6
        '
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel6.Appearance = Appearance5
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(444, 77)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(83, 14)
        Me.UltraLabel6.TabIndex = 71
        Me.UltraLabel6.Text = "Tipo Suministro"
        '
        'UltraLabel4
        '
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel4.Appearance = Appearance6
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(15, 77)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(115, 14)
        Me.UltraLabel4.TabIndex = 70
        Me.UltraLabel4.Text = "Capacidad de Tanque"
        '
        'UltraLabel7
        '
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel7.Appearance = Appearance7
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(15, 22)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel7.TabIndex = 76
        Me.UltraLabel7.Text = "Viaje"
        '
        'txtDescMerc
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescMerc.Appearance = Appearance8
        Me.txtDescMerc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescMerc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtDescMerc.Enabled = False
        Me.txtDescMerc.Location = New System.Drawing.Point(15, 147)
        Me.txtDescMerc.MaxLength = 499
        Me.txtDescMerc.Multiline = True
        Me.txtDescMerc.Name = "txtDescMerc"
        Me.txtDescMerc.NullText = "Obligatorio"
        Appearance9.AlphaLevel = CType(200, Short)
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance9.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescMerc.NullTextAppearance = Appearance9
        Me.txtDescMerc.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescMerc.Size = New System.Drawing.Size(557, 56)
        Me.txtDescMerc.TabIndex = 10
        '
        'UltraLabel5
        '
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel5.Appearance = Appearance10
        Me.UltraLabel5.Location = New System.Drawing.Point(15, 129)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(67, 18)
        Me.UltraLabel5.TabIndex = 48
        Me.UltraLabel5.Text = "Descripción"
        '
        'btnBuscarDocumento
        '
        Appearance11.Image = My.Resources.Resources.Buscar32
        Appearance11.ImageBackground = My.Resources.Resources.Buscar32
        Me.btnBuscarDocumento.Appearance = Appearance11
        Me.btnBuscarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btnBuscarDocumento.Enabled = False
        Me.btnBuscarDocumento.Location = New System.Drawing.Point(122, 41)
        Me.btnBuscarDocumento.Name = "btnBuscarDocumento"
        Me.btnBuscarDocumento.Size = New System.Drawing.Size(28, 25)
        Me.btnBuscarDocumento.TabIndex = 3
        '
        'txtMuelle
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtMuelle.Appearance = Appearance12
        Me.txtMuelle.Enabled = False
        Me.txtMuelle.Location = New System.Drawing.Point(408, 42)
        Me.txtMuelle.Name = "txtMuelle"
        Me.txtMuelle.ReadOnly = True
        Me.txtMuelle.Size = New System.Drawing.Size(164, 21)
        Me.txtMuelle.TabIndex = 5
        '
        'txtBuque
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtBuque.Appearance = Appearance13
        Me.txtBuque.Enabled = False
        Me.txtBuque.Location = New System.Drawing.Point(164, 42)
        Me.txtBuque.Name = "txtBuque"
        Me.txtBuque.ReadOnly = True
        Me.txtBuque.Size = New System.Drawing.Size(223, 21)
        Me.txtBuque.TabIndex = 4
        '
        'UltraLabel2
        '
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel2.Appearance = Appearance14
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(284, 77)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(92, 14)
        Me.UltraLabel2.TabIndex = 68
        Me.UltraLabel2.Text = "Tipo Combustible"
        '
        'UltraLabel8
        '
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel8.Appearance = Appearance15
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(164, 23)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(37, 14)
        Me.UltraLabel8.TabIndex = 79
        Me.UltraLabel8.Text = "Buque"
        '
        'UltraLabel3
        '
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel3.Appearance = Appearance16
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(143, 76)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(119, 14)
        Me.UltraLabel3.TabIndex = 69
        Me.UltraLabel3.Text = "Cantidad a Suministrar"
        '
        'UltraLabel9
        '
        Appearance50.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel9.Appearance = Appearance50
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(408, 21)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(38, 14)
        Me.UltraLabel9.TabIndex = 81
        Me.UltraLabel9.Text = "Muelle"
        '
        'txtCantidad
        '
        Appearance51.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtCantidad.Appearance = Appearance51
        Me.txtCantidad.Location = New System.Drawing.Point(143, 96)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(119, 21)
        Me.txtCantidad.TabIndex = 7
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtobservacionessupervisor)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl2.Controls.Add(Me.txtReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.txtComentariosSolicitante)
        Me.UltraTabPageControl2.Controls.Add(Me.lblReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.lblDescripcion)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(729, 388)
        '
        'txtobservacionessupervisor
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobservacionessupervisor.Appearance = Appearance21
        Me.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtobservacionessupervisor.Enabled = False
        Me.txtobservacionessupervisor.Location = New System.Drawing.Point(20, 240)
        Me.txtobservacionessupervisor.MaxLength = 1000
        Me.txtobservacionessupervisor.Multiline = True
        Me.txtobservacionessupervisor.Name = "txtobservacionessupervisor"
        Me.txtobservacionessupervisor.NullText = "No hay comentarios"
        Appearance23.AlphaLevel = CType(200, Short)
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance23.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtobservacionessupervisor.NullTextAppearance = Appearance23
        Me.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobservacionessupervisor.Size = New System.Drawing.Size(557, 72)
        Me.txtobservacionessupervisor.TabIndex = 2
        '
        'UltraLabel1
        '
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel1.Appearance = Appearance24
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(19, 221)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(141, 14)
        Me.UltraLabel1.TabIndex = 46
        Me.UltraLabel1.Text = "Comentarios de Supervisor"
        '
        'txtReferenciaAduana
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtReferenciaAduana.Appearance = Appearance22
        Me.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtReferenciaAduana.Enabled = False
        Me.txtReferenciaAduana.Location = New System.Drawing.Point(20, 142)
        Me.txtReferenciaAduana.MaxLength = 1000
        Me.txtReferenciaAduana.Multiline = True
        Me.txtReferenciaAduana.Name = "txtReferenciaAduana"
        Me.txtReferenciaAduana.NullText = "No hay comentarios"
        Appearance26.AlphaLevel = CType(200, Short)
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance26.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReferenciaAduana.NullTextAppearance = Appearance26
        Me.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferenciaAduana.Size = New System.Drawing.Size(557, 72)
        Me.txtReferenciaAduana.TabIndex = 1
        '
        'txtComentariosSolicitante
        '
        Me.txtComentariosSolicitante.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentariosSolicitante.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtComentariosSolicitante.Location = New System.Drawing.Point(20, 44)
        Me.txtComentariosSolicitante.MaxLength = 1000
        Me.txtComentariosSolicitante.Multiline = True
        Me.txtComentariosSolicitante.Name = "txtComentariosSolicitante"
        Me.txtComentariosSolicitante.NullText = "Obligatorio"
        Appearance27.AlphaLevel = CType(200, Short)
        Appearance27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance27.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtComentariosSolicitante.NullTextAppearance = Appearance27
        Me.txtComentariosSolicitante.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentariosSolicitante.Size = New System.Drawing.Size(557, 72)
        Me.txtComentariosSolicitante.TabIndex = 11
        '
        'lblReferenciaAduana
        '
        Appearance28.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblReferenciaAduana.Appearance = Appearance28
        Me.lblReferenciaAduana.AutoSize = True
        Me.lblReferenciaAduana.Location = New System.Drawing.Point(19, 123)
        Me.lblReferenciaAduana.Name = "lblReferenciaAduana"
        Me.lblReferenciaAduana.Size = New System.Drawing.Size(161, 14)
        Me.lblReferenciaAduana.TabIndex = 34
        Me.lblReferenciaAduana.Text = "Comentarios Operador Aduana"
        '
        'lblDescripcion
        '
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblDescripcion.Appearance = Appearance25
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(19, 28)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(141, 14)
        Me.lblDescripcion.TabIndex = 25
        Me.lblDescripcion.Text = "Justificación del Suministro"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UcArchivos1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(729, 388)
        '
        'UcArchivos1
        '
        Me.UcArchivos1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcArchivos1.BackColor = System.Drawing.Color.Transparent
        Me.UcArchivos1.Location = New System.Drawing.Point(0, 3)
        Me.UcArchivos1.Name = "UcArchivos1"
        Me.UcArchivos1.Size = New System.Drawing.Size(701, 312)
        Me.UcArchivos1.TabIndex = 0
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
        Me.grpEncabezado.TabIndex = 36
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
        Appearance45.BackColorDisabled = System.Drawing.Color.White
        Me.dtpFechaDeCreacion.Appearance = Appearance45
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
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
        Appearance46.BackColorDisabled = System.Drawing.Color.White
        Me.txtEstado.Appearance = Appearance46
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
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
        Appearance47.BackColorDisabled = System.Drawing.Color.White
        Me.txtEmisor.Appearance = Appearance47
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 6
        Me.txtEmisor.Text = "Juan Perez"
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
        Appearance48.BackColorDisabled = System.Drawing.Color.White
        Me.txtCodigo.Appearance = Appearance48
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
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
        'Archivos1
        '
        Me.Archivos1.DataSetName = "archivos"
        Me.Archivos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 137)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(805, 390)
        Me.UltraTabControl1.TabIndex = 40
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Detalle"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Seguimiento"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Archivos"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(729, 388)
        '
        'UltraLabel12
        '
        Me.UltraLabel12.AutoSize = True
        Me.UltraLabel12.Location = New System.Drawing.Point(6, 50)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(68, 14)
        Me.UltraLabel12.TabIndex = 78
        Me.UltraLabel12.Text = "Tipo Tramite"
        '
        'GpoPeriodo
        '
        Appearance49.BackColor2 = System.Drawing.Color.White
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.GpoPeriodo.Appearance = Appearance49
        Me.GpoPeriodo.Controls.Add(Me.cmbTipoMovimiento)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel12)
        Me.GpoPeriodo.Controls.Add(Me.fechaFin)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel14)
        Me.GpoPeriodo.Controls.Add(Me.fechaInicio)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel15)
        Me.GpoPeriodo.Location = New System.Drawing.Point(503, 48)
        Me.GpoPeriodo.Name = "GpoPeriodo"
        Me.GpoPeriodo.Size = New System.Drawing.Size(298, 76)
        Me.GpoPeriodo.TabIndex = 41
        Me.GpoPeriodo.Text = "Tipo de Solicitud y Vigencia"
        '
        'cmbTipoMovimiento
        '
        Me.cmbTipoMovimiento.AutoComplete = True
        Me.cmbTipoMovimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmbTipoMovimiento.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem3.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem3.DisplayText = "Entrada"
        Me.cmbTipoMovimiento.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3})
        Me.cmbTipoMovimiento.LimitToList = True
        Me.cmbTipoMovimiento.Location = New System.Drawing.Point(82, 43)
        Me.cmbTipoMovimiento.Name = "cmbTipoMovimiento"
        Me.cmbTipoMovimiento.ShowOverflowIndicator = True
        Me.cmbTipoMovimiento.Size = New System.Drawing.Size(144, 21)
        Me.cmbTipoMovimiento.TabIndex = 80
        '
        'fechaFin
        '
        Me.fechaFin.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.fechaFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.fechaFin.Enabled = False
        Me.fechaFin.Location = New System.Drawing.Point(232, 15)
        Me.fechaFin.Name = "fechaFin"
        Me.fechaFin.Size = New System.Drawing.Size(58, 21)
        Me.fechaFin.TabIndex = 11
        Me.fechaFin.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.fechaFin.Visible = False
        '
        'UltraLabel14
        '
        Me.UltraLabel14.AutoSize = True
        Me.UltraLabel14.Location = New System.Drawing.Point(213, 23)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(13, 14)
        Me.UltraLabel14.TabIndex = 10
        Me.UltraLabel14.Text = "al "
        Me.UltraLabel14.Visible = False
        '
        'fechaInicio
        '
        Me.fechaInicio.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.fechaInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.fechaInicio.Enabled = False
        Me.fechaInicio.Location = New System.Drawing.Point(109, 19)
        Me.fechaInicio.Name = "fechaInicio"
        Me.fechaInicio.Size = New System.Drawing.Size(117, 21)
        Me.fechaInicio.TabIndex = 9
        Me.fechaInicio.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel15
        '
        Me.UltraLabel15.AutoSize = True
        Me.UltraLabel15.Location = New System.Drawing.Point(6, 23)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(101, 14)
        Me.UltraLabel15.TabIndex = 2
        Me.UltraLabel15.Text = "Fecha Programada"
        '
        'cmbCombustible
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbCombustible.Appearance = Appearance1
        Me.cmbCombustible.AutoEdit = False
        Me.cmbCombustible.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbCombustible.DataMember = "TIPO_COMBUSTIBLE"
        Me.cmbCombustible.DataSource = Me.DS_Auxiliar
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbCombustible.DisplayLayout.Appearance = Appearance2
        UltraGridColumn27.Header.VisiblePosition = 0
        UltraGridColumn27.Hidden = True
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 230
        UltraGridColumn28.Header.VisiblePosition = 2
        UltraGridColumn28.Hidden = True
        Band1.Columns.AddRange(New Object() {UltraGridColumn27, UltraGridColumn1, UltraGridColumn28})
        Appearance29.BackColor = System.Drawing.Color.LightGray
        Band1.Header.Appearance = Appearance29
        Me.cmbCombustible.DisplayLayout.BandsSerializer.Add(Band1)
        Me.cmbCombustible.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbCombustible.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbCombustible.DisplayLayout.GroupByBox.Appearance = Appearance30
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbCombustible.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance31
        Me.cmbCombustible.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance32.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance32.BackColor2 = System.Drawing.SystemColors.Control
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbCombustible.DisplayLayout.GroupByBox.PromptAppearance = Appearance32
        Me.cmbCombustible.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbCombustible.DisplayLayout.MaxRowScrollRegions = 1
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbCombustible.DisplayLayout.Override.ActiveCellAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.SystemColors.Highlight
        Appearance34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbCombustible.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Me.cmbCombustible.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbCombustible.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCombustible.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Appearance36.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbCombustible.DisplayLayout.Override.CellAppearance = Appearance36
        Me.cmbCombustible.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmbCombustible.DisplayLayout.Override.CellPadding = 0
        Appearance37.BackColor = System.Drawing.SystemColors.Control
        Appearance37.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance37.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbCombustible.DisplayLayout.Override.GroupByRowAppearance = Appearance37
        Appearance38.TextHAlignAsString = "Left"
        Me.cmbCombustible.DisplayLayout.Override.HeaderAppearance = Appearance38
        Me.cmbCombustible.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmbCombustible.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Me.cmbCombustible.DisplayLayout.Override.RowAppearance = Appearance39
        Me.cmbCombustible.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbCombustible.DisplayLayout.Override.TemplateAddRowAppearance = Appearance40
        Me.cmbCombustible.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbCombustible.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbCombustible.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbCombustible.DisplayMember = "NOMBRE"
        Me.cmbCombustible.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmbCombustible.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbCombustible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCombustible.LimitToList = True
        Me.cmbCombustible.Location = New System.Drawing.Point(284, 96)
        Me.cmbCombustible.Name = "cmbCombustible"
        Me.cmbCombustible.Size = New System.Drawing.Size(135, 22)
        Me.cmbCombustible.TabIndex = 8
        Me.cmbCombustible.ValueMember = "NID"
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DS_Auxiliar1
        '
        Me.DS_Auxiliar1.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'COMBUSTIBLEBinding
        '
        Me.COMBUSTIBLEBinding.DataMember = "TIPO_COMBUSTIBLE"
        Me.COMBUSTIBLEBinding.DataSource = Me.DS_Auxiliar
        '
        'ARCHIVOSBindingSource
        '
        Me.ARCHIVOSBindingSource.DataMember = "ARCHIVOS"
        Me.ARCHIVOSBindingSource.DataSource = Me.DS_Auxiliar
        '
        'RECINTOSBindingSource
        '
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.RECINTOSBindingSource.DataSource = Me.DS_Auxiliar
        '
        'RelacionVehiculosBindingSource
        '
        Me.RelacionVehiculosBindingSource.DataMember = "RelacionVehiculos"
        Me.RelacionVehiculosBindingSource.DataSource = Me.DS_Auxiliar
        '
        'DSAuxiliar1BindingSource
        '
        Me.DSAuxiliar1BindingSource.DataSource = Me.DS_Auxiliar1
        Me.DSAuxiliar1BindingSource.Position = 0
        '
        'documentoAduanaMultSuministro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(805, 527)
        Me.Controls.Add(Me.GpoPeriodo)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Name = "documentoAduanaMultSuministro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Suministro de Combustible"
        Me.Controls.SetChildIndex(Me.grpEncabezado, 0)
        Me.Controls.SetChildIndex(Me.BarraSuperior1, 0)
        Me.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.GpoPeriodo, 0)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.txtNidBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNidMuelle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grupBuqueSuministra.ResumeLayout(False)
        Me.grupBuqueSuministra.PerformLayout()
        CType(Me.txtNidBuqueSuministra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuqueSuministra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViajeSuministra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSuministro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCapacidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescMerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Archivos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GpoPeriodo.ResumeLayout(False)
        Me.GpoPeriodo.PerformLayout()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCombustible, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMBUSTIBLEBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelacionVehiculosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSAuxiliar1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
