<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configuracionDeFirmas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Salir del Módulo de Firmantes", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Cambios", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("firmas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("usuario")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("certificado", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("password")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("default")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipofirma")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("private")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("public")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Buscar y Seleccionar la llave publica", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Ubicación en Disco de Certificado digital", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Buscar y Seleccionar la llave privada ", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Ubicación en Disco de Certificado digital", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Buscar y Seleccionar el Certificado tipo PKCS12", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Contraseña de Entrada de usuario", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si este usuario será el de siempre, marcar como predeterminado", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Id de Usuario", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Contraseña de Entrada de usuario", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Ubicación en Disco de Certificado digital", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Agregar la configuración de certificado a la lista", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Quitar configuración de la lista", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.gridFirmantes = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DSconfiguracionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_configuracionLocal = New VALMELIX.DS_configuracionLocal
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.cmbtipofirma = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnbuscarllavepublica = New Infragistics.Win.Misc.UltraButton
        Me.txtllalvepublica = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.btnbuscarllaveprivada = New Infragistics.Win.Misc.UltraButton
        Me.txtllaveprivada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarCertificado = New Infragistics.Win.Misc.UltraButton
        Me.txtPassword2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.chkDefault = New System.Windows.Forms.CheckBox
        Me.txtUsuario = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.txtPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblcontraseña = New Infragistics.Win.Misc.UltraLabel
        Me.txtCertificado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.btnAgregar = New Infragistics.Win.Misc.UltraButton
        Me.btnEliminar = New Infragistics.Win.Misc.UltraButton
        Me.StatusBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.gridFirmantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSconfiguracionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_configuracionLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.cmbtipofirma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtllalvepublica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtllaveprivada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = CType(4, Infragistics.Win.Misc.GroupBoxBorderStyle)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(636, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance5
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(601, 5)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        UltraToolTipInfo1.ToolTipText = "Salir del Módulo de Firmantes"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo1)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ImageBackground = My.Resources.Resources.GuardarA32
        Me.tlbarBtnGrabar.Appearance = Appearance10
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(7, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 0
        UltraToolTipInfo2.ToolTipText = "Guardar Cambios"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo2)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'gridFirmantes
        '
        Me.gridFirmantes.DataMember = "firmas"
        Me.gridFirmantes.DataSource = Me.DSconfiguracionBindingSource
        Me.gridFirmantes.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.Fixed = True
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 83
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 124
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 81
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn4.Width = 50
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 77
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 88
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 88
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.gridFirmantes.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridFirmantes.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.gridFirmantes.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridFirmantes.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridFirmantes.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridFirmantes.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridFirmantes.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridFirmantes.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridFirmantes.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridFirmantes.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridFirmantes.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.gridFirmantes.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridFirmantes.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControlOnLastCell
        Me.gridFirmantes.DisplayLayout.UseFixedHeaders = True
        Me.gridFirmantes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridFirmantes.Location = New System.Drawing.Point(12, 260)
        Me.gridFirmantes.Name = "gridFirmantes"
        Me.gridFirmantes.Size = New System.Drawing.Size(612, 121)
        Me.gridFirmantes.TabIndex = 33
        '
        'DSconfiguracionBindingSource
        '
        Me.DSconfiguracionBindingSource.DataSource = Me.DS_configuracionLocal
        Me.DSconfiguracionBindingSource.Position = 0
        '
        'DS_configuracionLocal
        '
        Me.DS_configuracionLocal.DataSetName = "DS_configuracionLocal"
        Me.DS_configuracionLocal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox1.Controls.Add(Me.cmbtipofirma)
        Me.UltraGroupBox1.Controls.Add(Me.btnbuscarllavepublica)
        Me.UltraGroupBox1.Controls.Add(Me.txtllalvepublica)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox1.Controls.Add(Me.btnbuscarllaveprivada)
        Me.UltraGroupBox1.Controls.Add(Me.txtllaveprivada)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarCertificado)
        Me.UltraGroupBox1.Controls.Add(Me.txtPassword2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.chkDefault)
        Me.UltraGroupBox1.Controls.Add(Me.txtUsuario)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Controls.Add(Me.txtPassword)
        Me.UltraGroupBox1.Controls.Add(Me.lblcontraseña)
        Me.UltraGroupBox1.Controls.Add(Me.txtCertificado)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 51)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(612, 170)
        Me.UltraGroupBox1.TabIndex = 1
        Me.UltraGroupBox1.Text = "Datos de Firmante"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'UltraLabel6
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel6.Appearance = Appearance6
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(6, 21)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(74, 14)
        Me.UltraLabel6.TabIndex = 54
        Me.UltraLabel6.Text = "Tipo de Firma"
        '
        'cmbtipofirma
        '
        Me.cmbtipofirma.AutoComplete = True
        Me.cmbtipofirma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.cmbtipofirma.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem1.DataValue = "A"
        ValueListItem1.DisplayText = "API"
        ValueListItem2.DataValue = "E"
        ValueListItem2.DisplayText = "Secretaría de Economía"
        ValueListItem3.DataValue = "F"
        ValueListItem3.DisplayText = "Secretaría Función Publica FIEL"
        Me.cmbtipofirma.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.cmbtipofirma.Location = New System.Drawing.Point(120, 17)
        Me.cmbtipofirma.Name = "cmbtipofirma"
        Me.cmbtipofirma.Size = New System.Drawing.Size(234, 21)
        Me.cmbtipofirma.TabIndex = 53
        '
        'btnbuscarllavepublica
        '
        Me.btnbuscarllavepublica.Enabled = False
        Me.btnbuscarllavepublica.Location = New System.Drawing.Point(519, 106)
        Me.btnbuscarllavepublica.Name = "btnbuscarllavepublica"
        Me.btnbuscarllavepublica.Size = New System.Drawing.Size(24, 22)
        Me.btnbuscarllavepublica.TabIndex = 52
        Me.btnbuscarllavepublica.Text = "?"
        UltraToolTipInfo7.ToolTipText = "Buscar y Seleccionar la llave publica"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnbuscarllavepublica, UltraToolTipInfo7)
        '
        'txtllalvepublica
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Beige
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtllalvepublica.Appearance = Appearance11
        Me.txtllalvepublica.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtllalvepublica.Enabled = False
        Me.txtllalvepublica.Location = New System.Drawing.Point(120, 107)
        Me.txtllalvepublica.Name = "txtllalvepublica"
        Me.txtllalvepublica.ShowOverflowIndicator = True
        Me.txtllalvepublica.Size = New System.Drawing.Size(397, 21)
        Me.txtllalvepublica.TabIndex = 50
        UltraToolTipInfo8.ToolTipText = "Ubicación en Disco de Certificado digital"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtllalvepublica, UltraToolTipInfo8)
        '
        'UltraLabel5
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel5.Appearance = Appearance15
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(6, 110)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(72, 14)
        Me.UltraLabel5.TabIndex = 51
        Me.UltraLabel5.Text = "Llave Publica"
        '
        'btnbuscarllaveprivada
        '
        Me.btnbuscarllaveprivada.Enabled = False
        Me.btnbuscarllaveprivada.Location = New System.Drawing.Point(519, 84)
        Me.btnbuscarllaveprivada.Name = "btnbuscarllaveprivada"
        Me.btnbuscarllaveprivada.Size = New System.Drawing.Size(24, 22)
        Me.btnbuscarllaveprivada.TabIndex = 49
        Me.btnbuscarllaveprivada.Text = "?"
        UltraToolTipInfo3.ToolTipText = "Buscar y Seleccionar la llave privada "
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnbuscarllaveprivada, UltraToolTipInfo3)
        '
        'txtllaveprivada
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Beige
        Appearance16.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtllaveprivada.Appearance = Appearance16
        Me.txtllaveprivada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtllaveprivada.Enabled = False
        Me.txtllaveprivada.Location = New System.Drawing.Point(120, 85)
        Me.txtllaveprivada.Name = "txtllaveprivada"
        Me.txtllaveprivada.ShowOverflowIndicator = True
        Me.txtllaveprivada.Size = New System.Drawing.Size(397, 21)
        Me.txtllaveprivada.TabIndex = 47
        UltraToolTipInfo9.ToolTipText = "Ubicación en Disco de Certificado digital"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtllaveprivada, UltraToolTipInfo9)
        '
        'UltraLabel3
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel3.Appearance = Appearance17
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(6, 88)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(73, 14)
        Me.UltraLabel3.TabIndex = 48
        Me.UltraLabel3.Text = "Llave Privada"
        '
        'btnBuscarCertificado
        '
        Me.btnBuscarCertificado.Enabled = False
        Me.btnBuscarCertificado.Location = New System.Drawing.Point(519, 62)
        Me.btnBuscarCertificado.Name = "btnBuscarCertificado"
        Me.btnBuscarCertificado.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarCertificado.TabIndex = 46
        Me.btnBuscarCertificado.Text = "?"
        UltraToolTipInfo4.ToolTipText = "Buscar y Seleccionar el Certificado tipo PKCS12"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBuscarCertificado, UltraToolTipInfo4)
        '
        'txtPassword2
        '
        Me.txtPassword2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtPassword2.Enabled = False
        Me.txtPassword2.Location = New System.Drawing.Point(384, 134)
        Me.txtPassword2.Name = "txtPassword2"
        Me.txtPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword2.ShowOverflowIndicator = True
        Me.txtPassword2.Size = New System.Drawing.Size(135, 21)
        Me.txtPassword2.TabIndex = 5
        UltraToolTipInfo10.ToolTipText = "Contraseña de Entrada de usuario"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtPassword2, UltraToolTipInfo10)
        '
        'UltraLabel2
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel2.Appearance = Appearance14
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(270, 137)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(112, 14)
        Me.UltraLabel2.TabIndex = 45
        Me.UltraLabel2.Text = "Confirma Contraseña"
        '
        'chkDefault
        '
        Me.chkDefault.AutoSize = True
        Me.chkDefault.BackColor = System.Drawing.Color.Transparent
        Me.chkDefault.Location = New System.Drawing.Point(431, 19)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.Size = New System.Drawing.Size(175, 18)
        Me.chkDefault.TabIndex = 6
        Me.chkDefault.Text = "¿Es Firmante Predeterminado ?"
        UltraToolTipInfo11.ToolTipText = "Si este usuario será el de siempre, marcar como predeterminado"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.chkDefault, UltraToolTipInfo11)
        Me.chkDefault.UseVisualStyleBackColor = False
        '
        'txtUsuario
        '
        Me.txtUsuario.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtUsuario.Enabled = False
        Me.txtUsuario.Location = New System.Drawing.Point(120, 40)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.ShowOverflowIndicator = True
        Me.txtUsuario.Size = New System.Drawing.Size(234, 21)
        Me.txtUsuario.TabIndex = 1
        UltraToolTipInfo13.ToolTipText = "Id de Usuario"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtUsuario, UltraToolTipInfo13)
        '
        'UltraLabel1
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel1.Appearance = Appearance12
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(6, 44)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(56, 14)
        Me.UltraLabel1.TabIndex = 43
        Me.UltraLabel1.Text = "Id Usuario"
        '
        'txtPassword
        '
        Me.txtPassword.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtPassword.Enabled = False
        Me.txtPassword.Location = New System.Drawing.Point(120, 134)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.ShowOverflowIndicator = True
        Me.txtPassword.Size = New System.Drawing.Size(135, 21)
        Me.txtPassword.TabIndex = 4
        UltraToolTipInfo15.ToolTipText = "Contraseña de Entrada de usuario"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtPassword, UltraToolTipInfo15)
        '
        'lblcontraseña
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Me.lblcontraseña.Appearance = Appearance21
        Me.lblcontraseña.AutoSize = True
        Me.lblcontraseña.Location = New System.Drawing.Point(6, 137)
        Me.lblcontraseña.Name = "lblcontraseña"
        Me.lblcontraseña.Size = New System.Drawing.Size(63, 14)
        Me.lblcontraseña.TabIndex = 41
        Me.lblcontraseña.Text = "Contraseña"
        '
        'txtCertificado
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Beige
        Appearance18.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtCertificado.Appearance = Appearance18
        Me.txtCertificado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtCertificado.Enabled = False
        Me.txtCertificado.Location = New System.Drawing.Point(120, 63)
        Me.txtCertificado.Name = "txtCertificado"
        Me.txtCertificado.ShowOverflowIndicator = True
        Me.txtCertificado.Size = New System.Drawing.Size(397, 21)
        Me.txtCertificado.TabIndex = 2
        UltraToolTipInfo12.ToolTipText = "Ubicación en Disco de Certificado digital"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtCertificado, UltraToolTipInfo12)
        '
        'UltraLabel4
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance20
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(6, 66)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(105, 14)
        Me.UltraLabel4.TabIndex = 3
        Me.UltraLabel4.Text = "Certificado PKCS12"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'btnAgregar
        '
        Appearance19.BackColor = System.Drawing.Color.Gainsboro
        Appearance19.Image = My.Resources.Resources.boton_agregar_16
        Appearance19.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregar.Appearance = Appearance19
        Me.btnAgregar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Location = New System.Drawing.Point(12, 229)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregar.TabIndex = 68
        UltraToolTipInfo5.ToolTipText = "Agregar la configuración de certificado a la lista"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregar, UltraToolTipInfo5)
        '
        'btnEliminar
        '
        Appearance22.BackColor = System.Drawing.Color.Gainsboro
        Appearance22.Image = My.Resources.Resources.boton_quitar_16
        Appearance22.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnEliminar.Appearance = Appearance22
        Me.btnEliminar.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.btnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.Location = New System.Drawing.Point(46, 229)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(28, 25)
        Me.btnEliminar.TabIndex = 67
        UltraToolTipInfo6.ToolTipText = "Quitar configuración de la lista"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnEliminar, UltraToolTipInfo6)
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 385)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(636, 25)
        Me.StatusBar.TabIndex = 37
        Me.StatusBar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'configuracionDeFirmas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(636, 410)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.gridFirmantes)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "configuracionDeFirmas"
        Me.Text = "Configuracion de Firmas"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.gridFirmantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSconfiguracionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_configuracionLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.cmbtipofirma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtllalvepublica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtllaveprivada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents gridFirmantes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DS_configuracionLocal As VALMELIX.DS_configuracionLocal
    Friend WithEvents DSconfiguracionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblcontraseña As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCertificado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtUsuario As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkDefault As System.Windows.Forms.CheckBox
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StatusBar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents txtPassword2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarCertificado As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEliminar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnbuscarllavepublica As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtllalvepublica As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnbuscarllaveprivada As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtllaveprivada As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbtipofirma As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
End Class
