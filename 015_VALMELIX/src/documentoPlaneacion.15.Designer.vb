Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga directo a almacen", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de furgones a utilizar", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de Camiones a utilizar", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en FFFC", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en camión", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim TERMINO_CARGA_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TERMINO_CARGA", -1)
        Dim NID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim NOMBRE As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SelectedRowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        '
        'cmbTerminoCargaExpo
        '
        Appearance20.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance20.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance20
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance21
        Appearance22.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance22.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance22.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance22
        Appearance23.ImageBackground = CType(resources.GetObject("Appearance22.ImageBackground"), System.Drawing.Image)
        Appearance23.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance23
        Appearance32.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance32
        Me.cmbTerminoCargaExpo.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.cmbTerminoCargaExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTerminoCargaExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTerminoCargaExpo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cmbTerminoCargaExpo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmbTerminoCargaExpo.DisplayMember = "NOMBRE"
        Me.cmbTerminoCargaExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTerminoCargaExpo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbTerminoCargaExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbTerminoCargaExpo.LimitToList = True
        Me.cmbTerminoCargaExpo.Location = New System.Drawing.Point(518, 28)
        Me.cmbTerminoCargaExpo.Name = "cmbTerminoCargaExpo"
        Me.cmbTerminoCargaExpo.NullText = "Falta Seleccionar"
        Me.cmbTerminoCargaExpo.Size = New System.Drawing.Size(113, 22)
        Me.cmbTerminoCargaExpo.TabIndex = 194
        Me.cmbTerminoCargaExpo.Tag = "cmblist"
        Me.cmbTerminoCargaExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaExpo.ValueMember = "NID"
        '
        'TERMINOCARGABindingSource
        '
        Me.TERMINOCARGABindingSource.DataMember = "TERMINO_CARGA"
        Me.TERMINOCARGABindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UTabExportacionDatos
        '
        Appearance31.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UTabExportacionDatos.ActiveTabAppearance = Appearance31
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl14)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl15)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl16)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl17)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl19)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl37)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl38)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl42)
        Me.UTabExportacionDatos.Controls.Add(Me.UltraTabPageControl44)
        Me.UTabExportacionDatos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UTabExportacionDatos.Location = New System.Drawing.Point(0, 107)
        Me.UTabExportacionDatos.Name = "UTabExportacionDatos"
        Appearance33.BackColor = System.Drawing.Color.Beige
        Me.UTabExportacionDatos.SelectedTabAppearance = Appearance33
        Me.UTabExportacionDatos.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UTabExportacionDatos.Size = New System.Drawing.Size(723, 233)
        Me.UTabExportacionDatos.TabIndex = 37
        Me.UTabExportacionDatos.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab1.TabPage = Me.UltraTabPageControl19
        UltraTab1.Text = "Carga General"
        UltraTab2.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab2.TabPage = Me.UltraTabPageControl17
        UltraTab2.Text = "Contenedores"
        UltraTab3.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab3.TabPage = Me.UltraTabPageControl16
        UltraTab3.Text = "Vehiculos"
        UltraTab4.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab4.TabPage = Me.UltraTabPageControl14
        UltraTab4.Text = "Equipos"
        UltraTab7.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab7.TabPage = Me.UltraTabPageControl37
        UltraTab7.Text = "Maniobristas"
        UltraTab8.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab8.TabPage = Me.UltraTabPageControl15
        UltraTab8.Text = "Navieras"
        UltraTab11.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab11.TabPage = Me.UltraTabPageControl38
        UltraTab11.Text = "Agente Aduanal"
        UltraTab12.TabPage = Me.UltraTabPageControl44
        UltraTab12.Text = "Recintos"
        UltraTab13.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab13.TabPage = Me.UltraTabPageControl42
        UltraTab13.Text = "Observaciones"
        Me.UTabExportacionDatos.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab7, UltraTab8, UltraTab11, UltraTab12, UltraTab13})
        Me.UTabExportacionDatos.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(721, 210)
        '
        'txtNumericPctAlmacenExpo
        '
        Me.txtNumericPctAlmacenExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPctAlmacenExpo.Location = New System.Drawing.Point(369, 73)
        Me.txtNumericPctAlmacenExpo.MaskInput = "nnn"
        Me.txtNumericPctAlmacenExpo.Name = "txtNumericPctAlmacenExpo"
        Me.txtNumericPctAlmacenExpo.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPctAlmacenExpo.TabIndex = 10
        UltraToolTipInfo1.ToolTipText = "Porcentaje de carga o descarga directo a almacen"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPctAlmacenExpo, UltraToolTipInfo1)
        '
        'txtNumericCantidadFFCCExpo
        '
        Me.txtNumericCantidadFFCCExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericCantidadFFCCExpo.Location = New System.Drawing.Point(405, 51)
        Me.txtNumericCantidadFFCCExpo.MaskInput = "nnn"
        Me.txtNumericCantidadFFCCExpo.Name = "txtNumericCantidadFFCCExpo"
        Me.txtNumericCantidadFFCCExpo.Size = New System.Drawing.Size(40, 21)
        Me.txtNumericCantidadFFCCExpo.TabIndex = 12
        UltraToolTipInfo2.ToolTipText = "Cantidad de furgones a utilizar"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericCantidadFFCCExpo, UltraToolTipInfo2)
        '
        'txtnumericCantidadCamionesExpo
        '
        Me.txtnumericCantidadCamionesExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnumericCantidadCamionesExpo.Location = New System.Drawing.Point(405, 30)
        Me.txtnumericCantidadCamionesExpo.MaskInput = "nnn"
        Me.txtnumericCantidadCamionesExpo.Name = "txtnumericCantidadCamionesExpo"
        Me.txtnumericCantidadCamionesExpo.Size = New System.Drawing.Size(40, 21)
        Me.txtnumericCantidadCamionesExpo.TabIndex = 11
        UltraToolTipInfo3.ToolTipText = "Cantidad de Camiones a utilizar"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtnumericCantidadCamionesExpo, UltraToolTipInfo3)
        '
        'txtNumericPTCFFCCExpo
        '
        Me.txtNumericPTCFFCCExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCFFCCExpo.Location = New System.Drawing.Point(369, 51)
        Me.txtNumericPTCFFCCExpo.MaskInput = "nnn"
        Me.txtNumericPTCFFCCExpo.Name = "txtNumericPTCFFCCExpo"
        Me.txtNumericPTCFFCCExpo.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCFFCCExpo.TabIndex = 9
        UltraToolTipInfo4.ToolTipText = "Porcentaje de carga o descarga en FFFC"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCFFCCExpo, UltraToolTipInfo4)
        '
        'txtNumericPTCCamionesExpo
        '
        Me.txtNumericPTCCamionesExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCCamionesExpo.Location = New System.Drawing.Point(369, 30)
        Me.txtNumericPTCCamionesExpo.MaskInput = "nnn"
        Me.txtNumericPTCCamionesExpo.Name = "txtNumericPTCCamionesExpo"
        Me.txtNumericPTCCamionesExpo.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCCamionesExpo.TabIndex = 8
        UltraToolTipInfo5.ToolTipText = "Porcentaje de carga o descarga en camión"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCCamionesExpo, UltraToolTipInfo5)
        '
        'txtNumericGanchosTotalesExpo
        '
        Me.txtNumericGanchosTotalesExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericGanchosTotalesExpo.Location = New System.Drawing.Point(159, 79)
        Me.txtNumericGanchosTotalesExpo.MaskInput = "nn"
        Me.txtNumericGanchosTotalesExpo.Name = "txtNumericGanchosTotalesExpo"
        Me.txtNumericGanchosTotalesExpo.Size = New System.Drawing.Size(81, 21)
        Me.txtNumericGanchosTotalesExpo.TabIndex = 7
        Me.txtNumericGanchosTotalesExpo.Tag = "REQUERIDO"
        '
        'txtNumericToneladasTotalExpo
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNumericToneladasTotalExpo.Appearance = Appearance34
        Me.txtNumericToneladasTotalExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericToneladasTotalExpo.Location = New System.Drawing.Point(159, 57)
        Me.txtNumericToneladasTotalExpo.MaskInput = "nnnnnnn.nn"
        Me.txtNumericToneladasTotalExpo.Name = "txtNumericToneladasTotalExpo"
        Me.txtNumericToneladasTotalExpo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtNumericToneladasTotalExpo.Size = New System.Drawing.Size(81, 21)
        Me.txtNumericToneladasTotalExpo.TabIndex = 6
        Me.txtNumericToneladasTotalExpo.Tag = "REQUERIDO"
        '
        'dtpFechaFinOperacionExpo
        '
        Me.dtpFechaFinOperacionExpo.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaFinOperacionExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaFinOperacionExpo.Location = New System.Drawing.Point(159, 32)
        Me.dtpFechaFinOperacionExpo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaFinOperacionExpo.Name = "dtpFechaFinOperacionExpo"
        Me.dtpFechaFinOperacionExpo.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaFinOperacionExpo.TabIndex = 4
        Me.dtpFechaFinOperacionExpo.Tag = "REQUERIDO"
        Me.dtpFechaFinOperacionExpo.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'dtpFechaDeIniOperacionExpo
        '
        Me.dtpFechaDeIniOperacionExpo.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaDeIniOperacionExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeIniOperacionExpo.Location = New System.Drawing.Point(159, 9)
        Me.dtpFechaDeIniOperacionExpo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaDeIniOperacionExpo.Name = "dtpFechaDeIniOperacionExpo"
        Me.dtpFechaDeIniOperacionExpo.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaDeIniOperacionExpo.TabIndex = 3
        Me.dtpFechaDeIniOperacionExpo.Tag = "REQUERIDO"
        Me.dtpFechaDeIniOperacionExpo.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'lblFechaFinOpExpo
        '
        Appearance35.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaFinOpExpo.Appearance = Appearance35
        Me.lblFechaFinOpExpo.Location = New System.Drawing.Point(11, 33)
        Me.lblFechaFinOpExpo.Name = "lblFechaFinOpExpo"
        Me.lblFechaFinOpExpo.Size = New System.Drawing.Size(155, 19)
        Me.lblFechaFinOpExpo.TabIndex = 114
        Me.lblFechaFinOpExpo.Text = "Fecha de Fin de Operacion"
        '
        'lblFechaInicioOpExpo
        '
        Appearance36.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaInicioOpExpo.Appearance = Appearance36
        Me.lblFechaInicioOpExpo.Location = New System.Drawing.Point(11, 10)
        Me.lblFechaInicioOpExpo.Name = "lblFechaInicioOpExpo"
        Me.lblFechaInicioOpExpo.Size = New System.Drawing.Size(172, 19)
        Me.lblFechaInicioOpExpo.TabIndex = 103
        Me.lblFechaInicioOpExpo.Text = "Fecha de Inicio de Operacion"
        '
        'lblTotTonExpo
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Me.lblTotTonExpo.Appearance = Appearance38
        Me.lblTotTonExpo.Location = New System.Drawing.Point(11, 58)
        Me.lblTotTonExpo.Name = "lblTotTonExpo"
        Me.lblTotTonExpo.Size = New System.Drawing.Size(103, 19)
        Me.lblTotTonExpo.TabIndex = 161
        Me.lblTotTonExpo.Text = "Toneladas Totales"
        '
        'lblCamionesExpo
        '
        Appearance39.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCamionesExpo.Appearance = Appearance39
        Me.lblCamionesExpo.AutoSize = True
        Me.lblCamionesExpo.Location = New System.Drawing.Point(309, 31)
        Me.lblCamionesExpo.Name = "lblCamionesExpo"
        Me.lblCamionesExpo.Size = New System.Drawing.Size(55, 14)
        Me.lblCamionesExpo.TabIndex = 157
        Me.lblCamionesExpo.Text = "Camiones"
        '
        'lblFFCCExpo
        '
        Appearance40.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFFCCExpo.Appearance = Appearance40
        Me.lblFFCCExpo.AutoSize = True
        Me.lblFFCCExpo.Location = New System.Drawing.Point(309, 52)
        Me.lblFFCCExpo.Name = "lblFFCCExpo"
        Me.lblFFCCExpo.Size = New System.Drawing.Size(34, 14)
        Me.lblFFCCExpo.TabIndex = 159
        Me.lblFFCCExpo.Text = "FFCC"
        '
        'lblTotGanchosExpo
        '
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblTotGanchosExpo.Appearance = Appearance41
        Me.lblTotGanchosExpo.Location = New System.Drawing.Point(11, 80)
        Me.lblTotGanchosExpo.Name = "lblTotGanchosExpo"
        Me.lblTotGanchosExpo.Size = New System.Drawing.Size(103, 19)
        Me.lblTotGanchosExpo.TabIndex = 163
        Me.lblTotGanchosExpo.Text = "Ganchos Totales"
        '
        'lblAlmacenExpo
        '
        Appearance42.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblAlmacenExpo.Appearance = Appearance42
        Me.lblAlmacenExpo.AutoSize = True
        Me.lblAlmacenExpo.Location = New System.Drawing.Point(309, 74)
        Me.lblAlmacenExpo.Name = "lblAlmacenExpo"
        Me.lblAlmacenExpo.Size = New System.Drawing.Size(48, 14)
        Me.lblAlmacenExpo.TabIndex = 180
        Me.lblAlmacenExpo.Text = "Almacen "
        '
        'lblPorcExpo
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Me.lblPorcExpo.Appearance = Appearance43
        Me.lblPorcExpo.AutoSize = True
        Me.lblPorcExpo.Location = New System.Drawing.Point(376, 17)
        Me.lblPorcExpo.Name = "lblPorcExpo"
        Me.lblPorcExpo.Size = New System.Drawing.Size(14, 14)
        Me.lblPorcExpo.TabIndex = 191
        Me.lblPorcExpo.Text = "%"
        '
        'lblCantExpo
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Me.lblCantExpo.Appearance = Appearance44
        Me.lblCantExpo.AutoSize = True
        Me.lblCantExpo.Location = New System.Drawing.Point(403, 17)
        Me.lblCantExpo.Name = "lblCantExpo"
        Me.lblCantExpo.Size = New System.Drawing.Size(50, 14)
        Me.lblCantExpo.TabIndex = 193
        Me.lblCantExpo.Text = "Cantidad"
        '
        'UltraTabPageControl41
        '
        Me.UltraTabPageControl41.Controls.Add(Me.lblTerminoImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.cmbTerminoCargaIMPO)
        Me.UltraTabPageControl41.Controls.Add(Me.UTabImportacionDatos)
        Me.UltraTabPageControl41.Controls.Add(Me.txtNumericGanchosTotalesImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.txtnumerictoneladastotalimpo)
        Me.UltraTabPageControl41.Controls.Add(Me.dtpFechaDeIniOperacionImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.dtpFechaFinOperacionImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblTotTonImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblCamionesImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblFFCCCImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.txtNumericpctalmacenImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblTotGanchosImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.txtNumericCantidadFFCCImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblAlmacenImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.txtnumericCantidadCamionesImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblFechaFinOpImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.txtNumericPTCFFCCImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblFechaInicioOpImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.txtNumericPTCCamionesImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblCantImpo)
        Me.UltraTabPageControl41.Controls.Add(Me.lblPorcImpo)
        Me.UltraTabPageControl41.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl41.Name = "UltraTabPageControl41"
        Me.UltraTabPageControl41.Size = New System.Drawing.Size(723, 340)
        '
        'lblTerminoImpo
        '
        Me.lblTerminoImpo.AutoSize = True
        Me.lblTerminoImpo.Location = New System.Drawing.Point(467, 30)
        Me.lblTerminoImpo.Name = "lblTerminoImpo"
        Me.lblTerminoImpo.Size = New System.Drawing.Size(46, 14)
        Me.lblTerminoImpo.TabIndex = 205
        Me.lblTerminoImpo.Text = "Termino"
        '
        'cmbTerminoCargaIMPO
        '
        Me.cmbTerminoCargaIMPO.AutoEdit = False
        Me.cmbTerminoCargaIMPO.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTerminoCargaIMPO.DataSource = Me.TERMINOCARGABindingSource
        Appearance45.BackColor = System.Drawing.Color.White
        Appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaIMPO.DisplayLayout.AddNewBox.Appearance = Appearance45
        Me.cmbTerminoCargaIMPO.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance46.ImageBackground = CType(resources.GetObject("Appearance198.ImageBackground"), System.Drawing.Image)
        Appearance46.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance46.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance46.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaIMPO.DisplayLayout.AddNewBox.ButtonAppearance = Appearance46
        Me.cmbTerminoCargaIMPO.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaIMPO.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance51.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaIMPO.DisplayLayout.Appearance = Appearance51
        NID.Header.VisiblePosition = 0
        NOMBRE.Header.VisiblePosition = 1
        TERMINO_CARGA_Band.Columns.AddRange(New Object() {NID, NOMBRE})
        Me.cmbTerminoCargaIMPO.DisplayLayout.BandsSerializer.Add(TERMINO_CARGA_Band)
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance52.FontData.Name = "Trebuchet MS"
        Appearance52.FontData.SizeInPoints = 9.0!
        Appearance52.ForeColor = System.Drawing.Color.White
        Appearance52.TextHAlignAsString = "Right"
        Me.cmbTerminoCargaIMPO.DisplayLayout.CaptionAppearance = Appearance52
        Me.cmbTerminoCargaIMPO.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbTerminoCargaIMPO.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaIMPO.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbTerminoCargaIMPO.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbTerminoCargaIMPO.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbTerminoCargaIMPO.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaIMPO.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbTerminoCargaIMPO.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance57.FontData.BoldAsString = "True"
        Appearance57.FontData.Name = "Trebuchet MS"
        Appearance57.FontData.SizeInPoints = 10.0!
        Appearance57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance57.ImageBackground = CType(resources.GetObject("Appearance201.ImageBackground"), System.Drawing.Image)
        Appearance57.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance57.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaIMPO.DisplayLayout.GroupByBox.Appearance = Appearance57
        Me.cmbTerminoCargaIMPO.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance58.BackColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.CardAreaAppearance = Appearance58
        Appearance2.BorderColor = System.Drawing.Color.Transparent
        Appearance2.FontData.Name = "Verdana"
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.CellAppearance = Appearance2
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance1.ImageBackground = CType(resources.GetObject("Appearance204.ImageBackground"), System.Drawing.Image)
        Appearance1.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance1.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.CellButtonAppearance = Appearance1
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.FilterCellAppearance = Appearance60
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance3.ImageBackground = CType(resources.GetObject("Appearance206.ImageBackground"), System.Drawing.Image)
        Appearance3.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.FilterClearButtonAppearance = Appearance3
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance62.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.FilterRowPromptAppearance = Appearance62
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance70.FontData.BoldAsString = "True"
        Appearance70.FontData.Name = "Trebuchet MS"
        Appearance70.FontData.SizeInPoints = 10.0!
        Appearance70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance70.ImageBackground = CType(resources.GetObject("Appearance208.ImageBackground"), System.Drawing.Image)
        Appearance70.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Disabled
        Appearance70.TextHAlignAsString = "Left"
        Appearance70.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.HeaderAppearance = Appearance70
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.RowAppearance = Appearance4
        SelectedRowAppearance.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.RowSelectorAppearance = SelectedRowAppearance
        Appearance5.BorderColor = System.Drawing.Color.Transparent
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.SelectedCellAppearance = Appearance5
        Appearance6.BorderColor = System.Drawing.Color.Transparent
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance6.ImageBackground = CType(resources.GetObject("Appearance212.ImageBackground"), System.Drawing.Image)
        Appearance6.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance6.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.SelectedRowAppearance = Appearance6
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaIMPO.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance7.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance7.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.Appearance = Appearance7
        Appearance8.ImageBackground = CType(resources.GetObject("Appearance214.ImageBackground"), System.Drawing.Image)
        Appearance8.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook2.AppearanceHorizontal = Appearance8
        Appearance61.ImageBackground = CType(resources.GetObject("Appearance215.ImageBackground"), System.Drawing.Image)
        Appearance61.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance61.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.AppearanceVertical = Appearance61
        Appearance9.ImageBackground = CType(resources.GetObject("Appearance216.ImageBackground"), System.Drawing.Image)
        Appearance9.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook2.TrackAppearanceHorizontal = Appearance9
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance217.ImageBackground"), System.Drawing.Image)
        Appearance10.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance10.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.TrackAppearanceVertical = Appearance10
        Me.cmbTerminoCargaIMPO.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.cmbTerminoCargaIMPO.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTerminoCargaIMPO.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTerminoCargaIMPO.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cmbTerminoCargaIMPO.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmbTerminoCargaIMPO.DisplayMember = "NOMBRE"
        Me.cmbTerminoCargaIMPO.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTerminoCargaIMPO.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbTerminoCargaIMPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbTerminoCargaIMPO.LimitToList = True
        Me.cmbTerminoCargaIMPO.Location = New System.Drawing.Point(518, 28)
        Me.cmbTerminoCargaIMPO.Name = "cmbTerminoCargaIMPO"
        Me.cmbTerminoCargaIMPO.NullText = "Falta Seleccionar"
        Me.cmbTerminoCargaIMPO.Size = New System.Drawing.Size(113, 22)
        Me.cmbTerminoCargaIMPO.TabIndex = 204
        Me.cmbTerminoCargaIMPO.Tag = "cmblist"
        Me.cmbTerminoCargaIMPO.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaIMPO.ValueMember = "NID"
        '
        'UTabImportacionDatos
        '
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabSharedControlsPage6)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl29)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl32)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl33)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl34)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl35)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl36)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl39)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl43)
        Me.UTabImportacionDatos.Controls.Add(Me.UltraTabPageControl2)
        Me.UTabImportacionDatos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UTabImportacionDatos.Location = New System.Drawing.Point(0, 107)
        Me.UTabImportacionDatos.Name = "UTabImportacionDatos"
        Appearance66.BackColor = System.Drawing.Color.Beige
        Me.UTabImportacionDatos.SelectedTabAppearance = Appearance66
        Me.UTabImportacionDatos.SharedControlsPage = Me.UltraTabSharedControlsPage6
        Me.UTabImportacionDatos.Size = New System.Drawing.Size(723, 233)
        Me.UTabImportacionDatos.TabIndex = 4
        Me.UTabImportacionDatos.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab5.TabPage = Me.UltraTabPageControl35
        UltraTab5.Tag = "TABIMPO"
        UltraTab5.Text = "Carga General"
        UltraTab6.TabPage = Me.UltraTabPageControl34
        UltraTab6.Tag = "TABIMPO"
        UltraTab6.Text = "Contenedores"
        UltraTab9.TabPage = Me.UltraTabPageControl33
        UltraTab9.Tag = "TABIMPO"
        UltraTab9.Text = "Vehiculos"
        UltraTab10.TabPage = Me.UltraTabPageControl29
        UltraTab10.Tag = "TABIMPO"
        UltraTab10.Text = "Equipos"
        UltraTab14.TabPage = Me.UltraTabPageControl36
        UltraTab14.Tag = "TABIMPO"
        UltraTab14.Text = "Maniobristas"
        UltraTab15.TabPage = Me.UltraTabPageControl32
        UltraTab15.Tag = "TABIMPO"
        UltraTab15.Text = "Navieras"
        UltraTab16.TabPage = Me.UltraTabPageControl39
        UltraTab16.Tag = "TABIMPO"
        UltraTab16.Text = "Agente Aduanal"
        UltraTab17.TabPage = Me.UltraTabPageControl2
        UltraTab17.Tag = "TABIMPO"
        UltraTab17.Text = "Recintos"
        UltraTab18.TabPage = Me.UltraTabPageControl43
        UltraTab18.Tag = "TABIMPO"
        UltraTab18.Text = "Observaciones"
        Me.UTabImportacionDatos.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab6, UltraTab9, UltraTab10, UltraTab14, UltraTab15, UltraTab16, UltraTab17, UltraTab18})
    End Sub
End Class
