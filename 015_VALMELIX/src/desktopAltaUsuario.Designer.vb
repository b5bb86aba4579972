<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class desktopAltaUsuario
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Envio a validación Apiver", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Salir del Módulo de Firmantes", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Cambios", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Dirección de Empresa", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si este usuario será el de siempre, marcar como predeterminado", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre de la Empresa", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Ubicación en Disco de Certificado digital", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Contraseña de Entrada de usuario", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Id de Usuario", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Contraseña de Entrada de usuario", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox()
        Me.tlbarEnviarApiver = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton()
        Me.gridFirmantes = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.grpEmpresa = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtPatente = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblPatente = New Infragistics.Win.Misc.UltraLabel()
        Me.rbtAgenteAduanal = New System.Windows.Forms.RadioButton()
        Me.rbtNaviera = New System.Windows.Forms.RadioButton()
        Me.txtEmailEmpresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblEmail = New Infragistics.Win.Misc.UltraLabel()
        Me.txtRepresentante = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblRepresentante = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCP = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCiudad = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCiudad = New Infragistics.Win.Misc.UltraLabel()
        Me.txtDireccion = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblDireccion = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarEmpresa = New Infragistics.Win.Misc.UltraButton()
        Me.chkEsNuevaEmpresa = New System.Windows.Forms.CheckBox()
        Me.txtEmpresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtRfc = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblRfc = New Infragistics.Win.Misc.UltraLabel()
        Me.btnModificar = New System.Windows.Forms.Button()
        Me.btnAgregarDetalle = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.txtConfirmaPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIDUsuario = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.StatusBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.grpUsuario = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCargo = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblTelefono = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmailUsuario = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtApellidoPaterno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblPaterno = New Infragistics.Win.Misc.UltraLabel()
        Me.txtNombres = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblNombre = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.gridFirmantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEmpresa.SuspendLayout()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRepresentante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRfc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConfirmaPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUsuario.SuspendLayout()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApellidoPaterno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombres, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.ButtonSpec
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarEnviarApiver)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(636, 44)
        Me.grpBarraDeBotones.TabIndex = 32
        '
        'tlbarEnviarApiver
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance17.ImageBackground = My.Resources.Resources.logoapi3d32
        Me.tlbarEnviarApiver.Appearance = Appearance17
        Me.tlbarEnviarApiver.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.tlbarEnviarApiver.Location = New System.Drawing.Point(51, 5)
        Me.tlbarEnviarApiver.Name = "tlbarEnviarApiver"
        Me.tlbarEnviarApiver.Size = New System.Drawing.Size(32, 34)
        Me.tlbarEnviarApiver.TabIndex = 33
        UltraToolTipInfo1.ToolTipText = "Envio a validación Apiver"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarEnviarApiver, UltraToolTipInfo1)
        Me.tlbarEnviarApiver.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance11
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(601, 5)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        UltraToolTipInfo2.ToolTipText = "Salir del Módulo de Firmantes"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo2)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance13.ImageBackground = My.Resources.Resources.GuardarA32
        Me.tlbarBtnGrabar.Appearance = Appearance13
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(7, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        UltraToolTipInfo3.ToolTipText = "Guardar Cambios"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo3)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'gridFirmantes
        '
        Me.gridFirmantes.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.gridFirmantes.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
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
        Me.gridFirmantes.Location = New System.Drawing.Point(11, 347)
        Me.gridFirmantes.Name = "gridFirmantes"
        Me.gridFirmantes.Size = New System.Drawing.Size(612, 179)
        Me.gridFirmantes.TabIndex = 33
        '
        'grpEmpresa
        '
        Me.grpEmpresa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEmpresa.Controls.Add(Me.txtPatente)
        Me.grpEmpresa.Controls.Add(Me.lblPatente)
        Me.grpEmpresa.Controls.Add(Me.rbtAgenteAduanal)
        Me.grpEmpresa.Controls.Add(Me.rbtNaviera)
        Me.grpEmpresa.Controls.Add(Me.txtEmailEmpresa)
        Me.grpEmpresa.Controls.Add(Me.lblEmail)
        Me.grpEmpresa.Controls.Add(Me.txtRepresentante)
        Me.grpEmpresa.Controls.Add(Me.lblRepresentante)
        Me.grpEmpresa.Controls.Add(Me.txtCP)
        Me.grpEmpresa.Controls.Add(Me.UltraLabel4)
        Me.grpEmpresa.Controls.Add(Me.txtCiudad)
        Me.grpEmpresa.Controls.Add(Me.lblCiudad)
        Me.grpEmpresa.Controls.Add(Me.txtDireccion)
        Me.grpEmpresa.Controls.Add(Me.lblDireccion)
        Me.grpEmpresa.Controls.Add(Me.btnBuscarEmpresa)
        Me.grpEmpresa.Controls.Add(Me.chkEsNuevaEmpresa)
        Me.grpEmpresa.Controls.Add(Me.txtEmpresa)
        Me.grpEmpresa.Controls.Add(Me.UltraLabel1)
        Me.grpEmpresa.Controls.Add(Me.txtRfc)
        Me.grpEmpresa.Controls.Add(Me.lblRfc)
        Me.grpEmpresa.Location = New System.Drawing.Point(12, 51)
        Me.grpEmpresa.Name = "grpEmpresa"
        Me.grpEmpresa.Size = New System.Drawing.Size(612, 83)
        Me.grpEmpresa.TabIndex = 34
        Me.grpEmpresa.Text = "Datos de la Empresa"
        Me.grpEmpresa.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'txtPatente
        '
        Me.txtPatente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtPatente.Location = New System.Drawing.Point(388, 200)
        Me.txtPatente.Name = "txtPatente"
        Me.txtPatente.ShowOverflowIndicator = True
        Me.txtPatente.Size = New System.Drawing.Size(124, 21)
        Me.txtPatente.TabIndex = 12
        '
        'lblPatente
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lblPatente.Appearance = Appearance2
        Me.lblPatente.AutoSize = True
        Me.lblPatente.Location = New System.Drawing.Point(332, 206)
        Me.lblPatente.Name = "lblPatente"
        Me.lblPatente.Size = New System.Drawing.Size(54, 14)
        Me.lblPatente.TabIndex = 58
        Me.lblPatente.Text = "* Patente:"
        '
        'rbtAgenteAduanal
        '
        Me.rbtAgenteAduanal.AutoSize = True
        Me.rbtAgenteAduanal.BackColor = System.Drawing.Color.Transparent
        Me.rbtAgenteAduanal.Location = New System.Drawing.Point(193, 201)
        Me.rbtAgenteAduanal.Name = "rbtAgenteAduanal"
        Me.rbtAgenteAduanal.Size = New System.Drawing.Size(103, 18)
        Me.rbtAgenteAduanal.TabIndex = 11
        Me.rbtAgenteAduanal.TabStop = True
        Me.rbtAgenteAduanal.Text = "Agente Aduanal"
        Me.rbtAgenteAduanal.UseVisualStyleBackColor = False
        '
        'rbtNaviera
        '
        Me.rbtNaviera.AutoSize = True
        Me.rbtNaviera.BackColor = System.Drawing.Color.Transparent
        Me.rbtNaviera.Location = New System.Drawing.Point(115, 201)
        Me.rbtNaviera.Name = "rbtNaviera"
        Me.rbtNaviera.Size = New System.Drawing.Size(62, 18)
        Me.rbtNaviera.TabIndex = 10
        Me.rbtNaviera.TabStop = True
        Me.rbtNaviera.Text = "Naviera"
        Me.rbtNaviera.UseVisualStyleBackColor = False
        '
        'txtEmailEmpresa
        '
        Me.txtEmailEmpresa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEmailEmpresa.Location = New System.Drawing.Point(115, 129)
        Me.txtEmailEmpresa.Name = "txtEmailEmpresa"
        Me.txtEmailEmpresa.ShowOverflowIndicator = True
        Me.txtEmailEmpresa.Size = New System.Drawing.Size(397, 21)
        Me.txtEmailEmpresa.TabIndex = 6
        '
        'lblEmail
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Appearance = Appearance3
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(6, 131)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(43, 14)
        Me.lblEmail.TabIndex = 56
        Me.lblEmail.Text = "* Email:"
        '
        'txtRepresentante
        '
        Me.txtRepresentante.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtRepresentante.Location = New System.Drawing.Point(115, 106)
        Me.txtRepresentante.Name = "txtRepresentante"
        Me.txtRepresentante.ShowOverflowIndicator = True
        Me.txtRepresentante.Size = New System.Drawing.Size(397, 21)
        Me.txtRepresentante.TabIndex = 5
        '
        'lblRepresentante
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.lblRepresentante.Appearance = Appearance4
        Me.lblRepresentante.AutoSize = True
        Me.lblRepresentante.Location = New System.Drawing.Point(6, 110)
        Me.lblRepresentante.Name = "lblRepresentante"
        Me.lblRepresentante.Size = New System.Drawing.Size(89, 14)
        Me.lblRepresentante.TabIndex = 54
        Me.lblRepresentante.Text = "* Representante:"
        '
        'txtCP
        '
        Me.txtCP.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtCP.Location = New System.Drawing.Point(388, 177)
        Me.txtCP.Name = "txtCP"
        Me.txtCP.ShowOverflowIndicator = True
        Me.txtCP.Size = New System.Drawing.Size(124, 21)
        Me.txtCP.TabIndex = 9
        '
        'UltraLabel4
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance5
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(332, 182)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(31, 14)
        Me.UltraLabel4.TabIndex = 52
        Me.UltraLabel4.Text = "* CP:"
        '
        'txtCiudad
        '
        Me.txtCiudad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtCiudad.Location = New System.Drawing.Point(115, 177)
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.ShowOverflowIndicator = True
        Me.txtCiudad.Size = New System.Drawing.Size(158, 21)
        Me.txtCiudad.TabIndex = 8
        '
        'lblCiudad
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.lblCiudad.Appearance = Appearance6
        Me.lblCiudad.AutoSize = True
        Me.lblCiudad.Location = New System.Drawing.Point(6, 182)
        Me.lblCiudad.Name = "lblCiudad"
        Me.lblCiudad.Size = New System.Drawing.Size(51, 14)
        Me.lblCiudad.TabIndex = 50
        Me.lblCiudad.Text = "* Ciudad:"
        '
        'txtDireccion
        '
        Me.txtDireccion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDireccion.Location = New System.Drawing.Point(115, 153)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.ShowOverflowIndicator = True
        Me.txtDireccion.Size = New System.Drawing.Size(397, 21)
        Me.txtDireccion.TabIndex = 7
        UltraToolTipInfo6.ToolTipText = "Dirección de Empresa"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtDireccion, UltraToolTipInfo6)
        '
        'lblDireccion
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.lblDireccion.Appearance = Appearance7
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Location = New System.Drawing.Point(6, 158)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(62, 14)
        Me.lblDireccion.TabIndex = 48
        Me.lblDireccion.Text = "* Dirección:"
        '
        'btnBuscarEmpresa
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = My.Resources.Resources.Buscar32
        Appearance8.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.btnBuscarEmpresa.Appearance = Appearance8
        Me.btnBuscarEmpresa.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnBuscarEmpresa.Location = New System.Drawing.Point(518, 58)
        Me.btnBuscarEmpresa.Name = "btnBuscarEmpresa"
        Me.btnBuscarEmpresa.Size = New System.Drawing.Size(20, 22)
        Me.btnBuscarEmpresa.TabIndex = 3
        Me.btnBuscarEmpresa.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'chkEsNuevaEmpresa
        '
        Me.chkEsNuevaEmpresa.AutoSize = True
        Me.chkEsNuevaEmpresa.BackColor = System.Drawing.Color.White
        Me.chkEsNuevaEmpresa.Location = New System.Drawing.Point(6, 33)
        Me.chkEsNuevaEmpresa.Name = "chkEsNuevaEmpresa"
        Me.chkEsNuevaEmpresa.Size = New System.Drawing.Size(132, 18)
        Me.chkEsNuevaEmpresa.TabIndex = 1
        Me.chkEsNuevaEmpresa.Text = "¿Es Empresa Nueva ?"
        UltraToolTipInfo7.ToolTipText = "Si este usuario será el de siempre, marcar como predeterminado"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.chkEsNuevaEmpresa, UltraToolTipInfo7)
        Me.chkEsNuevaEmpresa.UseVisualStyleBackColor = False
        Me.chkEsNuevaEmpresa.Visible = False
        '
        'txtEmpresa
        '
        Me.txtEmpresa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEmpresa.Location = New System.Drawing.Point(115, 58)
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.ShowOverflowIndicator = True
        Me.txtEmpresa.Size = New System.Drawing.Size(397, 21)
        Me.txtEmpresa.TabIndex = 2
        UltraToolTipInfo5.ToolTipText = "Nombre de la Empresa"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtEmpresa, UltraToolTipInfo5)
        '
        'UltraLabel1
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel1.Appearance = Appearance12
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(6, 61)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 14)
        Me.UltraLabel1.TabIndex = 43
        Me.UltraLabel1.Text = "* Empresa:"
        '
        'txtRfc
        '
        Me.txtRfc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtRfc.Location = New System.Drawing.Point(115, 83)
        Me.txtRfc.Name = "txtRfc"
        Me.txtRfc.ShowOverflowIndicator = True
        Me.txtRfc.Size = New System.Drawing.Size(124, 21)
        Me.txtRfc.TabIndex = 4
        UltraToolTipInfo4.ToolTipText = "Ubicación en Disco de Certificado digital"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtRfc, UltraToolTipInfo4)
        '
        'lblRfc
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Me.lblRfc.Appearance = Appearance16
        Me.lblRfc.AutoSize = True
        Me.lblRfc.Location = New System.Drawing.Point(6, 87)
        Me.lblRfc.Name = "lblRfc"
        Me.lblRfc.Size = New System.Drawing.Size(35, 14)
        Me.lblRfc.TabIndex = 3
        Me.lblRfc.Text = "* RFC"
        '
        'btnModificar
        '
        Me.btnModificar.Location = New System.Drawing.Point(92, 320)
        Me.btnModificar.Name = "btnModificar"
        Me.btnModificar.Size = New System.Drawing.Size(75, 25)
        Me.btnModificar.TabIndex = 11
        Me.btnModificar.Text = "Modificar"
        Me.btnModificar.UseVisualStyleBackColor = True
        '
        'btnAgregarDetalle
        '
        Me.btnAgregarDetalle.Location = New System.Drawing.Point(14, 320)
        Me.btnAgregarDetalle.Name = "btnAgregarDetalle"
        Me.btnAgregarDetalle.Size = New System.Drawing.Size(75, 25)
        Me.btnAgregarDetalle.TabIndex = 10
        Me.btnAgregarDetalle.Text = "Actualizar"
        Me.btnAgregarDetalle.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'txtConfirmaPassword
        '
        Me.txtConfirmaPassword.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtConfirmaPassword.Location = New System.Drawing.Point(226, 150)
        Me.txtConfirmaPassword.Name = "txtConfirmaPassword"
        Me.txtConfirmaPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirmaPassword.ShowOverflowIndicator = True
        Me.txtConfirmaPassword.Size = New System.Drawing.Size(145, 21)
        Me.txtConfirmaPassword.TabIndex = 6
        UltraToolTipInfo13.ToolTipText = "Contraseña de Entrada de usuario"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtConfirmaPassword, UltraToolTipInfo13)
        '
        'txtIDUsuario
        '
        Me.txtIDUsuario.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtIDUsuario.Location = New System.Drawing.Point(115, 20)
        Me.txtIDUsuario.Name = "txtIDUsuario"
        Me.txtIDUsuario.ShowOverflowIndicator = True
        Me.txtIDUsuario.Size = New System.Drawing.Size(109, 21)
        Me.txtIDUsuario.TabIndex = 1
        UltraToolTipInfo8.ToolTipText = "Id de Usuario"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtIDUsuario, UltraToolTipInfo8)
        '
        'txtPassword
        '
        Me.txtPassword.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtPassword.Location = New System.Drawing.Point(226, 121)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.ShowOverflowIndicator = True
        Me.txtPassword.Size = New System.Drawing.Size(145, 21)
        Me.txtPassword.TabIndex = 5
        UltraToolTipInfo9.ToolTipText = "Contraseña de Entrada de usuario"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtPassword, UltraToolTipInfo9)
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 525)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(636, 25)
        Me.StatusBar.TabIndex = 37
        Me.StatusBar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2003
        '
        'grpUsuario
        '
        Me.grpUsuario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpUsuario.Controls.Add(Me.UltraTextEditor3)
        Me.grpUsuario.Controls.Add(Me.lblCargo)
        Me.grpUsuario.Controls.Add(Me.UltraTextEditor2)
        Me.grpUsuario.Controls.Add(Me.lblTelefono)
        Me.grpUsuario.Controls.Add(Me.txtEmailUsuario)
        Me.grpUsuario.Controls.Add(Me.UltraLabel7)
        Me.grpUsuario.Controls.Add(Me.UltraTextEditor1)
        Me.grpUsuario.Controls.Add(Me.UltraLabel2)
        Me.grpUsuario.Controls.Add(Me.txtApellidoPaterno)
        Me.grpUsuario.Controls.Add(Me.lblPaterno)
        Me.grpUsuario.Controls.Add(Me.txtNombres)
        Me.grpUsuario.Controls.Add(Me.lblNombre)
        Me.grpUsuario.Controls.Add(Me.txtConfirmaPassword)
        Me.grpUsuario.Controls.Add(Me.UltraLabel3)
        Me.grpUsuario.Controls.Add(Me.txtIDUsuario)
        Me.grpUsuario.Controls.Add(Me.UltraLabel5)
        Me.grpUsuario.Controls.Add(Me.txtPassword)
        Me.grpUsuario.Controls.Add(Me.UltraLabel6)
        Me.grpUsuario.Location = New System.Drawing.Point(12, 137)
        Me.grpUsuario.Name = "grpUsuario"
        Me.grpUsuario.Size = New System.Drawing.Size(612, 182)
        Me.grpUsuario.TabIndex = 38
        Me.grpUsuario.Text = "Datos del Usuario"
        Me.grpUsuario.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.UltraTextEditor3.Location = New System.Drawing.Point(349, 92)
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.ShowOverflowIndicator = True
        Me.UltraTextEditor3.Size = New System.Drawing.Size(257, 21)
        Me.UltraTextEditor3.TabIndex = 61
        '
        'lblCargo
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.lblCargo.Appearance = Appearance14
        Me.lblCargo.AutoSize = True
        Me.lblCargo.Location = New System.Drawing.Point(297, 95)
        Me.lblCargo.Name = "lblCargo"
        Me.lblCargo.Size = New System.Drawing.Size(46, 14)
        Me.lblCargo.TabIndex = 62
        Me.lblCargo.Text = "* Cargo:"
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.UltraTextEditor2.Location = New System.Drawing.Point(115, 92)
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.ShowOverflowIndicator = True
        Me.UltraTextEditor2.Size = New System.Drawing.Size(179, 21)
        Me.UltraTextEditor2.TabIndex = 59
        '
        'lblTelefono
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Me.lblTelefono.Appearance = Appearance32
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Location = New System.Drawing.Point(12, 96)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(59, 14)
        Me.lblTelefono.TabIndex = 60
        Me.lblTelefono.Text = "* Telefono:"
        '
        'txtEmailUsuario
        '
        Me.txtEmailUsuario.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEmailUsuario.Location = New System.Drawing.Point(115, 68)
        Me.txtEmailUsuario.Name = "txtEmailUsuario"
        Me.txtEmailUsuario.ShowOverflowIndicator = True
        Me.txtEmailUsuario.Size = New System.Drawing.Size(179, 21)
        Me.txtEmailUsuario.TabIndex = 57
        '
        'UltraLabel7
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel7.Appearance = Appearance15
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(11, 73)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel7.TabIndex = 58
        Me.UltraLabel7.Text = "* Email:"
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.UltraTextEditor1.Location = New System.Drawing.Point(486, 44)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.ShowOverflowIndicator = True
        Me.UltraTextEditor1.Size = New System.Drawing.Size(120, 21)
        Me.UltraTextEditor1.TabIndex = 4
        '
        'UltraLabel2
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel2.Appearance = Appearance25
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(415, 48)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(67, 14)
        Me.UltraLabel2.TabIndex = 50
        Me.UltraLabel2.Text = "* A.Materno:"
        '
        'txtApellidoPaterno
        '
        Me.txtApellidoPaterno.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtApellidoPaterno.Location = New System.Drawing.Point(295, 44)
        Me.txtApellidoPaterno.Name = "txtApellidoPaterno"
        Me.txtApellidoPaterno.ShowOverflowIndicator = True
        Me.txtApellidoPaterno.Size = New System.Drawing.Size(120, 21)
        Me.txtApellidoPaterno.TabIndex = 3
        '
        'lblPaterno
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Me.lblPaterno.Appearance = Appearance26
        Me.lblPaterno.AutoSize = True
        Me.lblPaterno.Location = New System.Drawing.Point(226, 48)
        Me.lblPaterno.Name = "lblPaterno"
        Me.lblPaterno.Size = New System.Drawing.Size(65, 14)
        Me.lblPaterno.TabIndex = 49
        Me.lblPaterno.Text = "* A.Paterno:"
        '
        'txtNombres
        '
        Me.txtNombres.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtNombres.Location = New System.Drawing.Point(115, 44)
        Me.txtNombres.Name = "txtNombres"
        Me.txtNombres.ShowOverflowIndicator = True
        Me.txtNombres.Size = New System.Drawing.Size(109, 21)
        Me.txtNombres.TabIndex = 2
        '
        'lblNombre
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Me.lblNombre.Appearance = Appearance24
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Location = New System.Drawing.Point(11, 47)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(68, 14)
        Me.lblNombre.TabIndex = 47
        Me.lblNombre.Text = "* Nombre(s):"
        '
        'UltraLabel3
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel3.Appearance = Appearance20
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(117, 153)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(112, 14)
        Me.UltraLabel3.TabIndex = 45
        Me.UltraLabel3.Text = "Confirma Contraseña"
        '
        'UltraLabel5
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel5.Appearance = Appearance19
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(10, 24)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(67, 14)
        Me.UltraLabel5.TabIndex = 43
        Me.UltraLabel5.Text = "* Id Usuario:"
        '
        'UltraLabel6
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel6.Appearance = Appearance27
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(117, 124)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(63, 14)
        Me.UltraLabel6.TabIndex = 41
        Me.UltraLabel6.Text = "Contraseña"
        '
        'desktopAltaUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(636, 550)
        Me.Controls.Add(Me.grpUsuario)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.btnModificar)
        Me.Controls.Add(Me.btnAgregarDetalle)
        Me.Controls.Add(Me.grpEmpresa)
        Me.Controls.Add(Me.gridFirmantes)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "desktopAltaUsuario"
        Me.Text = "Alta de Usuarios"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.gridFirmantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEmpresa.ResumeLayout(False)
        Me.grpEmpresa.PerformLayout()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRfc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConfirmaPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUsuario.ResumeLayout(False)
        Me.grpUsuario.PerformLayout()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApellidoPaterno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombres, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents gridFirmantes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grpEmpresa As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtRfc As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblRfc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmpresa As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkEsNuevaEmpresa As System.Windows.Forms.CheckBox
    Friend WithEvents btnModificar As System.Windows.Forms.Button
    Friend WithEvents btnAgregarDetalle As System.Windows.Forms.Button
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StatusBar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents grpUsuario As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtConfirmaPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIDUsuario As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarEmpresa As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtDireccion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDireccion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCiudad As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCiudad As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCP As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtRepresentante As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblRepresentante As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmailEmpresa As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmail As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents rbtNaviera As System.Windows.Forms.RadioButton
    Friend WithEvents rbtAgenteAduanal As System.Windows.Forms.RadioButton
    Friend WithEvents txtPatente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblPatente As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombres As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNombre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtApellidoPaterno As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblPaterno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmailUsuario As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTelefono As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCargo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tlbarEnviarApiver As Infragistics.Win.Misc.UltraButton
End Class
