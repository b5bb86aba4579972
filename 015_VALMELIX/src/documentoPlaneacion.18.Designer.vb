Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        'lblTotTonCSal
        Me.lblTotTonCSal.Location = New System.Drawing.Point(11, 58)
        Me.lblTotTonCSal.Name = "lblTotTonCSal"
        Me.lblTotTonCSal.Size = New System.Drawing.Size(103, 19)
        Me.lblTotTonCSal.TabIndex = 209
        Me.lblTotTonCSal.Text = "Toneladas Totales"
        'lblCamionesCSal
        Appearance93.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCamionesCSal.Appearance = Appearance93
        Me.lblCamionesCSal.AutoSize = True
        Me.lblCamionesCSal.Location = New System.Drawing.Point(309, 31)
        Me.lblCamionesCSal.Name = "lblCamionesCSal"
        Me.lblCamionesCSal.Size = New System.Drawing.Size(55, 14)
        Me.lblCamionesCSal.TabIndex = 207
        Me.lblCamionesCSal.Text = "Camiones"
        'lblFFCCCSal
        Appearance94.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFFCCCSal.Appearance = Appearance94
        Me.lblFFCCCSal.AutoSize = True
        Me.lblFFCCCSal.Location = New System.Drawing.Point(309, 52)
        Me.lblFFCCCSal.Name = "lblFFCCCSal"
        Me.lblFFCCCSal.Size = New System.Drawing.Size(34, 14)
        Me.lblFFCCCSal.TabIndex = 208
        Me.lblFFCCCSal.Text = "FFCC"
        'UltraLabel80
        Appearance95.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel80.Appearance = Appearance95
        Me.UltraLabel80.Location = New System.Drawing.Point(11, 80)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(103, 19)
        Me.UltraLabel80.TabIndex = 210
        Me.UltraLabel80.Text = "Ganchos Totales"
        'lblAlmacenCSal
        Appearance96.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblAlmacenCSal.Appearance = Appearance96
        Me.lblAlmacenCSal.AutoSize = True
        Me.lblAlmacenCSal.Location = New System.Drawing.Point(309, 74)
        Me.lblAlmacenCSal.Name = "lblAlmacenCSal"
        Me.lblAlmacenCSal.Size = New System.Drawing.Size(48, 14)
        Me.lblAlmacenCSal.TabIndex = 211
        Me.lblAlmacenCSal.Text = "Almacen "
        'lblPorcCSal
        Appearance97.BackColor = System.Drawing.Color.Transparent
        Me.lblPorcCSal.Appearance = Appearance97
        Me.lblPorcCSal.AutoSize = True
        Me.lblPorcCSal.Location = New System.Drawing.Point(376, 17)
        Me.lblPorcCSal.Name = "lblPorcCSal"
        Me.lblPorcCSal.Size = New System.Drawing.Size(14, 14)
        Me.lblPorcCSal.TabIndex = 212
        Me.lblPorcCSal.Text = "%"
        'lblCantCSal
        Appearance98.BackColor = System.Drawing.Color.Transparent
        Me.lblCantCSal.Appearance = Appearance98
        Me.lblCantCSal.AutoSize = True
        Me.lblCantCSal.Location = New System.Drawing.Point(403, 17)
        Me.lblCantCSal.Name = "lblCantCSal"
        Me.lblCantCSal.Size = New System.Drawing.Size(50, 14)
        Me.lblCantCSal.TabIndex = 213
        Me.lblCantCSal.Text = "Cantidad"
        'grpBarraDeBotones
        Appearance99.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance99
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RoundedSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCopiarDocumento)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIncidencias)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAprobar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(753, 45)
        Me.grpBarraDeBotones.TabIndex = 32
        'tlbarBtnCopiarDocumento
        Appearance100.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance100.ImageBackground = My.Resources.Resources.editcopy
        Appearance100.ImageBackgroundDisabled = My.Resources.Resources.editcopyDisable
        Me.tlbarBtnCopiarDocumento.Appearance = Appearance100
        Me.tlbarBtnCopiarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnCopiarDocumento.Location = New System.Drawing.Point(324, 5)
        Me.tlbarBtnCopiarDocumento.Name = "tlbarBtnCopiarDocumento"
        Me.tlbarBtnCopiarDocumento.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnCopiarDocumento.TabIndex = 43
        Me.tlbarBtnCopiarDocumento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnNuevo
        Appearance101.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance101.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance101.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance101.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance101.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance101
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(12, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnNuevo.TabIndex = 34
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnAutoasignar
        Appearance102.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance102.ImageBackground = My.Resources.Resources.AutoAsignado32
        Appearance102.ImageBackgroundDisabled = My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = Appearance102
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(279, 5)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 34
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnIncidencias
        Appearance103.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance103.ImageBackground = My.Resources.Resources.lists32
        Appearance103.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance103
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(232, 5)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnRechazar
        Appearance104.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance104.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance104.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance104
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(187, 5)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(30, 32)
        Me.tlbarBtnRechazar.TabIndex = 31
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnCerrar
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance105.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance105.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance105
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(717, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnImpresion
        Appearance106.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance106.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance106.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance106
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(97, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnAprobar
        Appearance107.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance107.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance107.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance107
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(141, 5)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'tlbarBtnGrabar
        Appearance108.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance108.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance108.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance108
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(55, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        'grpEncabezado
        Me.grpEncabezado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel115)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel116)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel117)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel118)
        Me.grpEncabezado.Location = New System.Drawing.Point(5, 44)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(741, 81)
        Me.grpEncabezado.TabIndex = 33
        Me.grpEncabezado.Text = "Encabezado Del Documento"
        'dtpFechaDeCreacion
        Me.dtpFechaDeCreacion.DateTime = New Date(2008, 10, 8, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(399, 17)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(214, 21)
        Me.dtpFechaDeCreacion.TabIndex = 11
        Me.dtpFechaDeCreacion.Value = New Date(2008, 10, 8, 0, 0, 0, 0)
        'txtEstado
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(97, 46)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 12
        Me.txtEstado.Text = "Elaboracion"
        'UltraLabel115
        Me.UltraLabel115.Location = New System.Drawing.Point(27, 51)
        Me.UltraLabel115.Name = "UltraLabel115"
        Me.UltraLabel115.Size = New System.Drawing.Size(52, 25)
        Me.UltraLabel115.TabIndex = 15
        Me.UltraLabel115.Text = "Estado"
        'txtEmisor
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(399, 46)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 13
        Me.txtEmisor.Text = "Ramiro Salinas"
        'UltraLabel116
        Me.UltraLabel116.Location = New System.Drawing.Point(293, 51)
        Me.UltraLabel116.Name = "UltraLabel116"
        Me.UltraLabel116.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel116.TabIndex = 14
        Me.UltraLabel116.Text = "Emisor"
        'UltraLabel117
        Me.UltraLabel117.Location = New System.Drawing.Point(289, 22)
        Me.UltraLabel117.Name = "UltraLabel117"
        Me.UltraLabel117.Size = New System.Drawing.Size(89, 25)
        Me.UltraLabel117.TabIndex = 10
        Me.UltraLabel117.Text = "Fecha Creacion"
        'txtCodigo
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(98, 17)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 9
        Me.txtCodigo.Text = "API-120208-0001"
        'UltraLabel118
        Me.UltraLabel118.Location = New System.Drawing.Point(27, 22)
        Me.UltraLabel118.Name = "UltraLabel118"
        Me.UltraLabel118.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel118.TabIndex = 8
        Me.UltraLabel118.Text = "Codigo"
        'UltraTabSharedControlsPage3
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(514, 203)
        'UltraTabPageControl5
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(514, 203)
        'UltraTabPageControl6
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(506, 99)
        'UltraLabel32
        Appearance109.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel32.Appearance = Appearance109
        Me.UltraLabel32.Location = New System.Drawing.Point(16, 19)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel32.TabIndex = 18
        Me.UltraLabel32.Text = "Clave Buque"
        'lblViaje
        Appearance110.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblViaje.Appearance = Appearance110
        Me.lblViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViaje.Location = New System.Drawing.Point(255, 41)
        Me.lblViaje.Name = "lblViaje"
        Me.lblViaje.Size = New System.Drawing.Size(49, 14)
        Me.lblViaje.TabIndex = 17
        Me.lblViaje.Text = "Viaje"
        Me.lblViaje.Visible = False
        'txtViaje
        Me.txtViaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtViaje.Location = New System.Drawing.Point(312, 39)
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.Size = New System.Drawing.Size(100, 21)
        Me.txtViaje.TabIndex = 5
        Me.txtViaje.Tag = ""
        Me.txtViaje.Text = "UltraTextEditor1"
        Me.txtViaje.Visible = False
        'txtTrb
        Me.txtTrb.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTrb.Location = New System.Drawing.Point(108, 62)
        Me.txtTrb.MaskInput = "{double:5.2}"
        Me.txtTrb.Name = "txtTrb"
        Me.txtTrb.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTrb.Size = New System.Drawing.Size(100, 21)
        Me.txtTrb.TabIndex = 6
        Me.txtTrb.Tag = "REQUERIDO"
        '
        'txtEslora
        '
        Me.txtEslora.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEslora.Location = New System.Drawing.Point(270, 62)
        Me.txtEslora.MaskInput = "{double:5.2}"
        Me.txtEslora.Name = "txtEslora"
        Me.txtEslora.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtEslora.Size = New System.Drawing.Size(100, 21)
        Me.txtEslora.TabIndex = 7
        Me.txtEslora.Tag = "REQUERIDO"
        '
        'txtManga
        '
        Me.txtManga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtManga.Location = New System.Drawing.Point(108, 108)
        Me.txtManga.MaskInput = "{double:5.2}"
        Me.txtManga.Name = "txtManga"
        Me.txtManga.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtManga.Size = New System.Drawing.Size(100, 21)
        Me.txtManga.TabIndex = 10
        Me.txtManga.Tag = "REQUERIDO"
        '
        'txtTrn
        '
        Me.txtTrn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTrn.Location = New System.Drawing.Point(270, 108)
        Me.txtTrn.MaskInput = "{double:5.2}"
        Me.txtTrn.Name = "txtTrn"
        Me.txtTrn.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTrn.Size = New System.Drawing.Size(100, 21)
        Me.txtTrn.TabIndex = 11
        Me.txtTrn.Tag = "REQUERIDO"
        '
        'txtLetraDeLlamada
        '
        Me.txtLetraDeLlamada.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLetraDeLlamada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtLetraDeLlamada.Location = New System.Drawing.Point(108, 85)
        Me.txtLetraDeLlamada.Name = "txtLetraDeLlamada"
        Me.txtLetraDeLlamada.Size = New System.Drawing.Size(100, 21)
        Me.txtLetraDeLlamada.TabIndex = 8
        Me.txtLetraDeLlamada.Tag = "REQUERIDO"
        Me.txtLetraDeLlamada.Text = "ULTRATEXTEDITOR1"
        '
        'txtBandera
        '
        Me.txtBandera.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBandera.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBandera.Location = New System.Drawing.Point(108, 40)
        Me.txtBandera.Name = "txtBandera"
        Me.txtBandera.Size = New System.Drawing.Size(142, 21)
        Me.txtBandera.TabIndex = 4
        Me.txtBandera.Tag = "REQUERIDO"
        Me.txtBandera.Text = "ULTRATEXTEDITOR1"
        '
        'txtIdBuque
        '
        Me.txtIdBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdBuque.Location = New System.Drawing.Point(108, 17)
        Me.txtIdBuque.Name = "txtIdBuque"
        Me.txtIdBuque.Size = New System.Drawing.Size(100, 21)
        Me.txtIdBuque.TabIndex = 1
        Me.txtIdBuque.Tag = ""
        Me.txtIdBuque.Text = "UltraTextEditor1"
        '
        'txtCalado
        '
        Me.txtCalado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCalado.Location = New System.Drawing.Point(270, 85)
        Me.txtCalado.MaskInput = "{double:5.2}"
        Me.txtCalado.Name = "txtCalado"
        Me.txtCalado.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCalado.Size = New System.Drawing.Size(100, 21)
        Me.txtCalado.TabIndex = 9
        Me.txtCalado.Tag = "REQUERIDO"
        '
        'txtNombre_Buque
        '
        Me.txtNombre_Buque.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre_Buque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombre_Buque.Location = New System.Drawing.Point(312, 17)
        Me.txtNombre_Buque.Name = "txtNombre_Buque"
        Me.txtNombre_Buque.Size = New System.Drawing.Size(189, 21)
        Me.txtNombre_Buque.TabIndex = 3
        Me.txtNombre_Buque.Tag = "REQUERIDO"
        Me.txtNombre_Buque.Text = "ULTRATEXTEDITOR1"
        '
        'UltraLabel7
        '
        Appearance111.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel7.Appearance = Appearance111
        Me.UltraLabel7.Location = New System.Drawing.Point(214, 112)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel7.TabIndex = 15
        Me.UltraLabel7.Text = "TRN (Tm)"
        '
        'UltraLabel8
        '
        Appearance90.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel8.Appearance = Appearance90
        Me.UltraLabel8.Location = New System.Drawing.Point(16, 112)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel8.TabIndex = 13
        Me.UltraLabel8.Text = "Manga"
        '
        'UltraLabel6
        '
        Appearance91.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel6.Appearance = Appearance91
        Me.UltraLabel6.Location = New System.Drawing.Point(213, 89)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(62, 17)
        Me.UltraLabel6.TabIndex = 11
        Me.UltraLabel6.Text = "Calado (ft)"
        '
        'UltraLabel5
        '
        Appearance92.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel5.Appearance = Appearance92
        Me.UltraLabel5.Location = New System.Drawing.Point(214, 66)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel5.TabIndex = 9
        Me.UltraLabel5.Text = "Eslora"
        '
        'UltraLabel4
        '
        Appearance115.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel4.Appearance = Appearance115
        Me.UltraLabel4.Location = New System.Drawing.Point(16, 66)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(71, 23)
        Me.UltraLabel4.TabIndex = 7
        Me.UltraLabel4.Text = "TRB (Tm)"
        '
        'UltraLabel3
        '
        Appearance116.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel3.Appearance = Appearance116
        Me.UltraLabel3.Location = New System.Drawing.Point(16, 44)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(71, 23)
        Me.UltraLabel3.TabIndex = 5
        Me.UltraLabel3.Text = "Bandera"
        '
        'UltraLabel2
        '
        Appearance117.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel2.Appearance = Appearance117
        Me.UltraLabel2.Location = New System.Drawing.Point(16, 89)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel2.TabIndex = 3
        Me.UltraLabel2.Text = "Letra de Llamada"
        '
        'btnBuscarBuque
        '
        Me.btnBuscarBuque.Location = New System.Drawing.Point(217, 15)
        Me.btnBuscarBuque.Name = "btnBuscarBuque"
        Me.btnBuscarBuque.Size = New System.Drawing.Size(33, 23)
        Me.btnBuscarBuque.TabIndex = 2
        Me.btnBuscarBuque.Text = "?"
        '
        'UltraLabel1
        '
        Appearance112.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = Appearance112
        Me.UltraLabel1.Location = New System.Drawing.Point(255, 21)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(56, 17)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Nombre"
        '
        'grpCuerpo1
        '
        Me.grpCuerpo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo1.Controls.Add(Me.utabTipoDeManiobra)
        Me.grpCuerpo1.Controls.Add(Me.dtpFechaZarpe)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel15)
        Me.grpCuerpo1.Controls.Add(Me.dtpFechaArribo)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel14)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel9)
        Me.grpCuerpo1.Controls.Add(Me.txtBuque)
        Me.grpCuerpo1.Controls.Add(Me.dtpFechaDeAtraquePosible)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel96)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarViaje)
        Me.grpCuerpo1.Controls.Add(Me.textViaje)
        Me.grpCuerpo1.Location = New System.Drawing.Point(5, 129)
        Me.grpCuerpo1.Name = "grpCuerpo1"
        Me.grpCuerpo1.Size = New System.Drawing.Size(742, 448)
        Me.grpCuerpo1.TabIndex = 35
        Me.grpCuerpo1.Text = "Datos Generales"
        Me.grpCuerpo1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        'utabTipoDeManiobra
        Appearance113.BackColor = System.Drawing.Color.Transparent
        Me.utabTipoDeManiobra.Appearance = Appearance113
        Me.utabTipoDeManiobra.Controls.Add(Me.UltraTabSharedControlsPage8)
        Me.utabTipoDeManiobra.Controls.Add(Me.UltraTabPageControl40)
        Me.utabTipoDeManiobra.Controls.Add(Me.UltraTabPageControl41)
        Me.utabTipoDeManiobra.Controls.Add(Me.UltraTabPageControl1)
        Me.utabTipoDeManiobra.Controls.Add(Me.UltraTabPageControl45)
        Me.utabTipoDeManiobra.Controls.Add(Me.UltraTabPageControl46)
        Me.utabTipoDeManiobra.Location = New System.Drawing.Point(9, 77)
        Me.utabTipoDeManiobra.Name = "utabTipoDeManiobra"
        Me.utabTipoDeManiobra.SharedControlsPage = Me.UltraTabSharedControlsPage8
        Me.utabTipoDeManiobra.Size = New System.Drawing.Size(727, 366)
        Me.utabTipoDeManiobra.TabIndex = 199
        'UltraTab5
        Appearance114.BackColor = System.Drawing.Color.LightGoldenrodYellow
        UltraTab5.HotTrackAppearance = Appearance114
        UltraTab5.Key = "Exportación"
        UltraTab5.TabPage = Me.UltraTabPageControl40
        UltraTab5.Text = "Exportación"
        'UltraTab6
        Appearance118.BackColor = System.Drawing.Color.LightGoldenrodYellow
        UltraTab6.HotTrackAppearance = Appearance118
        UltraTab6.Key = "Importación"
        UltraTab6.TabPage = Me.UltraTabPageControl41
        UltraTab6.Text = "Importación"
        'UltraTab7
        UltraTab7.Key = "Turisticos"
        UltraTab7.TabPage = Me.UltraTabPageControl1
        UltraTab7.Text = "Turísticos"
        'UltraTab8
        UltraTab8.Key = "CabotajeEntrada"
        UltraTab8.TabPage = Me.UltraTabPageControl45
        UltraTab8.Text = "Cabotaje de Entrada"
        'UltraTab9
        UltraTab9.Key = "CabotajeSalida"
        UltraTab9.TabPage = Me.UltraTabPageControl46
        UltraTab9.Text = "Cabotaje de Salida"
        Me.utabTipoDeManiobra.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9})
        Me.utabTipoDeManiobra.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.VisualStudio2005
        'UltraTabSharedControlsPage8
        Me.UltraTabSharedControlsPage8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage8.Name = "UltraTabSharedControlsPage8"
        Me.UltraTabSharedControlsPage8.Size = New System.Drawing.Size(723, 340)
        'dtpFechaZarpe
        Appearance119.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFechaZarpe.Appearance = Appearance119
        Me.dtpFechaZarpe.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaZarpe.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaZarpe.Enabled = False
        Me.dtpFechaZarpe.Location = New System.Drawing.Point(261, 50)
        Me.dtpFechaZarpe.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaZarpe.Name = "dtpFechaZarpe"
        Me.dtpFechaZarpe.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaZarpe.TabIndex = 2
        Me.dtpFechaZarpe.Tag = "REQUERIDO"
        Me.dtpFechaZarpe.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        'UltraLabel15
        Appearance120.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel15.Appearance = Appearance120
        Me.UltraLabel15.Location = New System.Drawing.Point(200, 54)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(74, 19)
        Me.UltraLabel15.TabIndex = 178
        Me.UltraLabel15.Text = "Fecha ETF"
        '
        'dtpFechaArribo
        '
        Appearance121.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFechaArribo.Appearance = Appearance121
    End Sub

End Class
