Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Dim UltraToolTipInfo39 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de Camiones a utilizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo40 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en FFFC", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo41 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en camión", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim Appearance825 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance826 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance837 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance838 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance827 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance828 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance829 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance830 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance831 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance832 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance833 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance834 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance690 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance691 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance692 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand23 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TERMINO_CARGA", -1)
        Dim UltraGridColumn360 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn361 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance693 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance694 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance695 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance696 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance697 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance698 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance699 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance700 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance701 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance702 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance703 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance704 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance705 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook21 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance706 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance707 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance708 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance709 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance710 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo49 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga directo a almacen", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo50 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de furgones a utilizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo51 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de Camiones a utilizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo52 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en FFFC", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo53 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en camión", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim Appearance711 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance712 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance713 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance714 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraToolTipInfo39
        '
        UltraToolTipInfo39.ToolTipText = "Cantidad de Camiones a utilizar"
        UltraToolTipManager1.SetUltraToolTip(Me.txtnumericCantidadCamionesCEnt, UltraToolTipInfo39)
        '
        'txtNumericPTCFFCCCEnt
        '
        Me.txtNumericPTCFFCCCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCFFCCCEnt.Location = New System.Drawing.Point(369, 51)
        Me.txtNumericPTCFFCCCEnt.MaskInput = "nnn"
        Me.txtNumericPTCFFCCCEnt.Name = "txtNumericPTCFFCCCEnt"
        Me.txtNumericPTCFFCCCEnt.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCFFCCCEnt.TabIndex = 201
        '
        'UltraToolTipInfo40
        '
        UltraToolTipInfo40.ToolTipText = "Porcentaje de carga o descarga en FFFC"
        UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCFFCCCEnt, UltraToolTipInfo40)
        '
        'txtNumericPTCCamionesCent
        '
        Me.txtNumericPTCCamionesCent.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCCamionesCent.Location = New System.Drawing.Point(369, 30)
        Me.txtNumericPTCCamionesCent.MaskInput = "nnn"
        Me.txtNumericPTCCamionesCent.Name = "txtNumericPTCCamionesCent"
        Me.txtNumericPTCCamionesCent.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCCamionesCent.TabIndex = 200
        '
        'UltraToolTipInfo41
        '
        UltraToolTipInfo41.ToolTipText = "Porcentaje de carga o descarga en camión"
        UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCCamionesCent, UltraToolTipInfo41)
        '
        'txtNumericGanchosTotalesCEnt
        '
        Me.txtNumericGanchosTotalesCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericGanchosTotalesCEnt.Location = New System.Drawing.Point(159, 79)
        Me.txtNumericGanchosTotalesCEnt.MaskInput = "nn"
        Me.txtNumericGanchosTotalesCEnt.Name = "txtNumericGanchosTotalesCEnt"
        Me.txtNumericGanchosTotalesCEnt.Size = New System.Drawing.Size(81, 21)
        Me.txtNumericGanchosTotalesCEnt.TabIndex = 199
        Me.txtNumericGanchosTotalesCEnt.Tag = "REQUERIDO"
        '
        'txtNumericToneladasTotalCEnt
        '
        Appearance825.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNumericToneladasTotalCEnt.Appearance = Appearance825
        Me.txtNumericToneladasTotalCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericToneladasTotalCEnt.Location = New System.Drawing.Point(159, 57)
        Me.txtNumericToneladasTotalCEnt.MaskInput = "nnnnnnn.nn"
        Me.txtNumericToneladasTotalCEnt.Name = "txtNumericToneladasTotalCEnt"
        Me.txtNumericToneladasTotalCEnt.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtNumericToneladasTotalCEnt.Size = New System.Drawing.Size(81, 21)
        Me.txtNumericToneladasTotalCEnt.TabIndex = 198
        Me.txtNumericToneladasTotalCEnt.Tag = "REQUERIDO"
        '
        'dtpFechaFinOperacionCEnt
        '
        Me.dtpFechaFinOperacionCEnt.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaFinOperacionCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaFinOperacionCEnt.Location = New System.Drawing.Point(159, 32)
        Me.dtpFechaFinOperacionCEnt.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaFinOperacionCEnt.Name = "dtpFechaFinOperacionCEnt"
        Me.dtpFechaFinOperacionCEnt.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaFinOperacionCEnt.TabIndex = 197
        Me.dtpFechaFinOperacionCEnt.Tag = "REQUERIDO"
        Me.dtpFechaFinOperacionCEnt.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'dtpFechaDeIniOperacionCEnt
        '
        Me.dtpFechaDeIniOperacionCEnt.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaDeIniOperacionCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeIniOperacionCEnt.Location = New System.Drawing.Point(159, 9)
        Me.dtpFechaDeIniOperacionCEnt.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaDeIniOperacionCEnt.Name = "dtpFechaDeIniOperacionCEnt"
        Me.dtpFechaDeIniOperacionCEnt.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaDeIniOperacionCEnt.TabIndex = 196
        Me.dtpFechaDeIniOperacionCEnt.Tag = "REQUERIDO"
        Me.dtpFechaDeIniOperacionCEnt.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'lblFechaFinOpCEnt
        '
        Appearance826.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblFechaFinOpCEnt.Appearance = Appearance826
        Me.lblFechaFinOpCEnt.Location = New System.Drawing.Point(11, 33)
        Me.lblFechaFinOpCEnt.Name = "lblFechaFinOpCEnt"
        Me.lblFechaFinOpCEnt.Size = New System.Drawing.Size(155, 19)
        Me.lblFechaFinOpCEnt.TabIndex = 206
        Me.lblFechaFinOpCEnt.Text = "Fecha de Fin de Operacion"
        '
        'lblFechaInicioOpCEnt
        '
        Appearance837.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblFechaInicioOpCEnt.Appearance = Appearance837
        Me.lblFechaInicioOpCEnt.Location = New System.Drawing.Point(11, 10)
        Me.lblFechaInicioOpCEnt.Name = "lblFechaInicioOpCEnt"
        Me.lblFechaInicioOpCEnt.Size = New System.Drawing.Size(172, 19)
        Me.lblFechaInicioOpCEnt.TabIndex = 205
        Me.lblFechaInicioOpCEnt.Text = "Fecha de Inicio de Operacion"
        '
        'lblTotTonCEnt
        '
        Appearance838.BackColor = System.Drawing.Color.Transparent
        Me.lblTotTonCEnt.Appearance = Appearance838
        Me.lblTotTonCEnt.Location = New System.Drawing.Point(11, 58)
        Me.lblTotTonCEnt.Name = "lblTotTonCEnt"
        Me.lblTotTonCEnt.Size = New System.Drawing.Size(103, 19)
        Me.lblTotTonCEnt.TabIndex = 209
        Me.lblTotTonCEnt.Text = "Toneladas Totales"
        '
        'lblCamionesCEnt
        '
        Appearance827.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblCamionesCEnt.Appearance = Appearance827
        Me.lblCamionesCEnt.AutoSize = True
        Me.lblCamionesCEnt.Location = New System.Drawing.Point(309, 31)
        Me.lblCamionesCEnt.Name = "lblCamionesCEnt"
        Me.lblCamionesCEnt.Size = New System.Drawing.Size(55, 14)
        Me.lblCamionesCEnt.TabIndex = 207
        Me.lblCamionesCEnt.Text = "Camiones"
        '
        'lblFFCCCEnt
        '
        Appearance828.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblFFCCCEnt.Appearance = Appearance828
        Me.lblFFCCCEnt.AutoSize = True
        Me.lblFFCCCEnt.Location = New System.Drawing.Point(309, 52)
        Me.lblFFCCCEnt.Name = "lblFFCCCEnt"
        Me.lblFFCCCEnt.Size = New System.Drawing.Size(34, 14)
        Me.lblFFCCCEnt.TabIndex = 208
        Me.lblFFCCCEnt.Text = "FFCC"
        '
        'UltraLabel70
        '
        Appearance829.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.UltraLabel70.Appearance = Appearance829
        Me.UltraLabel70.Location = New System.Drawing.Point(11, 80)
        Me.UltraLabel70.Name = "UltraLabel70"
        Me.UltraLabel70.Size = New System.Drawing.Size(103, 19)
        Me.UltraLabel70.TabIndex = 210
        Me.UltraLabel70.Text = "Ganchos Totales"
        '
        'lblAlmacenCEnt
        '
        Appearance830.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblAlmacenCEnt.Appearance = Appearance830
        Me.lblAlmacenCEnt.AutoSize = True
        Me.lblAlmacenCEnt.Location = New System.Drawing.Point(309, 74)
        Me.lblAlmacenCEnt.Name = "lblAlmacenCEnt"
        Me.lblAlmacenCEnt.Size = New System.Drawing.Size(48, 14)
        Me.lblAlmacenCEnt.TabIndex = 211
        Me.lblAlmacenCEnt.Text = "Almacen "
        '
        'lblPorcCEnt
        '
        Appearance831.BackColor = System.Drawing.Color.Transparent
        Me.lblPorcCEnt.Appearance = Appearance831
        Me.lblPorcCEnt.AutoSize = True
        Me.lblPorcCEnt.Location = New System.Drawing.Point(376, 17)
        Me.lblPorcCEnt.Name = "lblPorcCEnt"
        Me.lblPorcCEnt.Size = New System.Drawing.Size(14, 14)
        Me.lblPorcCEnt.TabIndex = 212
        Me.lblPorcCEnt.Text = "%"
        '
        'lblCantCEnt
        '
        Appearance832.BackColor = System.Drawing.Color.Transparent
        Me.lblCantCEnt.Appearance = Appearance832
        Me.lblCantCEnt.AutoSize = True
        Me.lblCantCEnt.Location = New System.Drawing.Point(403, 17)
        Me.lblCantCEnt.Name = "lblCantCEnt"
        Me.lblCantCEnt.Size = New System.Drawing.Size(50, 14)
        Me.lblCantCEnt.TabIndex = 213
        Me.lblCantCEnt.Text = "Cantidad"
        '
        'UltraTabPageControl46
        '
        Me.UltraTabPageControl46.Controls.Add(Me.UTabCabotajeSalidaDatos)
        Me.UltraTabPageControl46.Controls.Add(Me.lblTerminoCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.cmbTerminoCargaCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.txtNumericPctAlmacenCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.txtNumericCantidadFFCCCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.txtnumericCantidadCamionesCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.txtNumericPTCFFCCCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.txtNumericPTCCamionesCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.txtNumericGanchosTotalesCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.txtNumericToneladasTotalCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.dtpFechaFinOperacionCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.dtpFechaDeIniOperacionCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.lblFechaFinOpCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.lblFechaInicioOpCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.lblTotTonCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.lblCamionesCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.lblFFCCCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.UltraLabel80)
        Me.UltraTabPageControl46.Controls.Add(Me.lblAlmacenCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.lblPorcCSal)
        Me.UltraTabPageControl46.Controls.Add(Me.lblCantCSal)
        Me.UltraTabPageControl46.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl46.Name = "UltraTabPageControl46"
        Me.UltraTabPageControl46.Size = New System.Drawing.Size(723, 340)
        '
        'UTabCabotajeSalidaDatos
        '
        Appearance833.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.UTabCabotajeSalidaDatos.ActiveTabAppearance = Appearance833
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabSharedControlsPage9)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl56)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl57)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl58)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl59)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl60)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl61)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl62)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl63)
        Me.UTabCabotajeSalidaDatos.Controls.Add(Me.UltraTabPageControl64)
        Me.UTabCabotajeSalidaDatos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UTabCabotajeSalidaDatos.Location = New System.Drawing.Point(0, 107)
        Me.UTabCabotajeSalidaDatos.Name = "UTabCabotajeSalidaDatos"
        Appearance834.BackColor = System.Drawing.Color.Beige
        Me.UTabCabotajeSalidaDatos.SelectedTabAppearance = Appearance834
        Me.UTabCabotajeSalidaDatos.SharedControlsPage = Me.UltraTabSharedControlsPage9
        Me.UTabCabotajeSalidaDatos.Size = New System.Drawing.Size(723, 233)
        Me.UTabCabotajeSalidaDatos.TabIndex = 217
        Me.UTabCabotajeSalidaDatos.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab5.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab5.TabPage = Me.UltraTabPageControl60
        UltraTab5.Text = "Carga General"
        UltraTab8.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab8.TabPage = Me.UltraTabPageControl59
        UltraTab8.Text = "Contenedores"
        UltraTab11.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab11.TabPage = Me.UltraTabPageControl58
        UltraTab11.Text = "Vehiculos"
        UltraTab4.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab4.TabPage = Me.UltraTabPageControl56
        UltraTab4.Text = "Equipos"
        UltraTab13.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab13.TabPage = Me.UltraTabPageControl61
        UltraTab13.Text = "Maniobristas"
        UltraTab6.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab6.TabPage = Me.UltraTabPageControl57
        UltraTab6.Text = "Navieras"
        UltraTab7.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab7.TabPage = Me.UltraTabPageControl62
        UltraTab7.Text = "Agente Aduanal"
        UltraTab9.TabPage = Me.UltraTabPageControl64
        UltraTab9.Text = "Recintos"
        UltraTab10.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab10.TabPage = Me.UltraTabPageControl63
        UltraTab10.Text = "Observaciones"
        Me.UTabCabotajeSalidaDatos.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab8, UltraTab11, UltraTab4, UltraTab13, UltraTab6, UltraTab7, UltraTab9, UltraTab10})
        Me.UTabCabotajeSalidaDatos.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage9
        '
        Me.UltraTabSharedControlsPage9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage9.Name = "UltraTabSharedControlsPage9"
        Me.UltraTabSharedControlsPage9.Size = New System.Drawing.Size(721, 210)
        '
        'lblTerminoCSal
        '
        Me.lblTerminoCSal.AutoSize = True
        Me.lblTerminoCSal.Location = New System.Drawing.Point(467, 30)
        Me.lblTerminoCSal.Name = "lblTerminoCSal"
        Me.lblTerminoCSal.Size = New System.Drawing.Size(46, 14)
        Me.lblTerminoCSal.TabIndex = 215
        Me.lblTerminoCSal.Text = "Termino"
        '
        'cmbTerminoCargaCSal
        '
        Me.cmbTerminoCargaCSal.AutoEdit = False
        Me.cmbTerminoCargaCSal.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTerminoCargaCSal.DataSource = Me.TERMINOCARGABindingSource
        Appearance690.BackColor = System.Drawing.Color.White
        Appearance690.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance690.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance690.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaCSal.DisplayLayout.AddNewBox.Appearance = Appearance690
        Me.cmbTerminoCargaCSal.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance691.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance691.ImageBackground = CType(resources.GetObject("Appearance825.ImageBackground"), System.Drawing.Image)
        Appearance691.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance691.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance691.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCSal.DisplayLayout.AddNewBox.ButtonAppearance = Appearance691
        Me.cmbTerminoCargaCSal.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaCSal.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance692.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaCSal.DisplayLayout.Appearance = Appearance692
        UltraGridColumn360.Header.VisiblePosition = 0
        UltraGridColumn361.Header.VisiblePosition = 1
        UltraGridBand23.Columns.AddRange(New Object() {UltraGridColumn360, UltraGridColumn361})
        Me.cmbTerminoCargaCSal.DisplayLayout.BandsSerializer.Add(UltraGridBand23)
        Appearance693.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance693.FontData.Name = "Trebuchet MS"
        Appearance693.FontData.SizeInPoints = 9.0!
        Appearance693.ForeColor = System.Drawing.Color.White
        Appearance693.TextHAlignAsString = "Right"
        Me.cmbTerminoCargaCSal.DisplayLayout.CaptionAppearance = Appearance693
        Me.cmbTerminoCargaCSal.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbTerminoCargaCSal.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaCSal.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbTerminoCargaCSal.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbTerminoCargaCSal.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbTerminoCargaCSal.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaCSal.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbTerminoCargaCSal.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance694.FontData.BoldAsString = "True"
        Appearance694.FontData.Name = "Trebuchet MS"
        Appearance694.FontData.SizeInPoints = 10.0!
        Appearance694.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance694.ImageBackground = CType(resources.GetObject("Appearance828.ImageBackground"), System.Drawing.Image)
        Appearance694.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance694.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCSal.DisplayLayout.GroupByBox.Appearance = Appearance694
        Me.cmbTerminoCargaCSal.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance695.BackColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.CardAreaAppearance = Appearance695
        Appearance696.BorderColor = System.Drawing.Color.Transparent
        Appearance696.FontData.Name = "Verdana"
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.CellAppearance = Appearance696
        Appearance697.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance697.ImageBackground = CType(resources.GetObject("Appearance831.ImageBackground"), System.Drawing.Image)
        Appearance697.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance697.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.CellButtonAppearance = Appearance697
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance698.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.FilterCellAppearance = Appearance698
        Appearance699.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance699.ImageBackground = CType(resources.GetObject("Appearance833.ImageBackground"), System.Drawing.Image)
        Appearance699.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance699
        Appearance700.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance700.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance700
        Appearance701.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance701.FontData.BoldAsString = "True"
        Appearance701.FontData.Name = "Trebuchet MS"
        Appearance701.FontData.SizeInPoints = 10.0!
        Appearance701.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance701.ImageBackground = CType(resources.GetObject("Appearance835.ImageBackground"), System.Drawing.Image)
        Appearance701.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance701.TextHAlignAsString = "Left"
        Appearance701.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.HeaderAppearance = Appearance701
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance702.BorderColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.RowAppearance = Appearance702
        Appearance703.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.RowSelectorAppearance = Appearance703
        Appearance704.BorderColor = System.Drawing.Color.Transparent
        Appearance704.ForeColor = System.Drawing.Color.Black
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.SelectedCellAppearance = Appearance704
        Appearance705.BorderColor = System.Drawing.Color.Transparent
        Appearance705.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance705.ImageBackground = CType(resources.GetObject("Appearance839.ImageBackground"), System.Drawing.Image)
        Appearance705.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance705.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.SelectedRowAppearance = Appearance705
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaCSal.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance706.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance706.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook21.Appearance = Appearance706
        Appearance707.ImageBackground = CType(resources.GetObject("Appearance841.ImageBackground"), System.Drawing.Image)
        Appearance707.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook21.AppearanceHorizontal = Appearance707
        Appearance708.ImageBackground = CType(resources.GetObject("Appearance842.ImageBackground"), System.Drawing.Image)
        Appearance708.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance708.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook21.AppearanceVertical = Appearance708
        Appearance709.ImageBackground = CType(resources.GetObject("Appearance843.ImageBackground"), System.Drawing.Image)
        Appearance709.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook21.TrackAppearanceHorizontal = Appearance709
        Appearance710.ImageBackground = CType(resources.GetObject("Appearance844.ImageBackground"), System.Drawing.Image)
        Appearance710.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance710.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook21.TrackAppearanceVertical = Appearance710
        Me.cmbTerminoCargaCSal.DisplayLayout.ScrollBarLook = ScrollBarLook21
        Me.cmbTerminoCargaCSal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTerminoCargaCSal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTerminoCargaCSal.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cmbTerminoCargaCSal.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmbTerminoCargaCSal.DisplayMember = "NOMBRE"
        Me.cmbTerminoCargaCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTerminoCargaCSal.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbTerminoCargaCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbTerminoCargaCSal.LimitToList = True
        Me.cmbTerminoCargaCSal.Location = New System.Drawing.Point(518, 28)
        Me.cmbTerminoCargaCSal.Name = "cmbTerminoCargaCSal"
        Me.cmbTerminoCargaCSal.NullText = "Falta Seleccionar"
        Me.cmbTerminoCargaCSal.Size = New System.Drawing.Size(113, 22)
        Me.cmbTerminoCargaCSal.TabIndex = 214
        Me.cmbTerminoCargaCSal.Tag = "cmblist"
        Me.cmbTerminoCargaCSal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaCSal.ValueMember = "NID"
        '
        'txtNumericPctAlmacenCSal
        '
        Me.txtNumericPctAlmacenCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPctAlmacenCSal.Location = New System.Drawing.Point(369, 73)
        Me.txtNumericPctAlmacenCSal.MaskInput = "nnn"
        Me.txtNumericPctAlmacenCSal.Name = "txtNumericPctAlmacenCSal"
        Me.txtNumericPctAlmacenCSal.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPctAlmacenCSal.TabIndex = 202
        '
        'UltraToolTipInfo49
        '
        UltraToolTipInfo49.ToolTipText = "Porcentaje de carga o descarga directo a almacen"
        UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPctAlmacenCSal, UltraToolTipInfo49)
        '
        'txtNumericCantidadFFCCCSal
        '
        Me.txtNumericCantidadFFCCCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericCantidadFFCCCSal.Location = New System.Drawing.Point(405, 51)
        Me.txtNumericCantidadFFCCCSal.MaskInput = "nnn"
        Me.txtNumericCantidadFFCCCSal.Name = "txtNumericCantidadFFCCCSal"
        Me.txtNumericCantidadFFCCCSal.Size = New System.Drawing.Size(40, 21)
        Me.txtNumericCantidadFFCCCSal.TabIndex = 204
        '
        'UltraToolTipInfo50
        '
        UltraToolTipInfo50.ToolTipText = "Cantidad de furgones a utilizar"
        UltraToolTipManager1.SetUltraToolTip(Me.txtNumericCantidadFFCCCSal, UltraToolTipInfo50)
        '
        'txtnumericCantidadCamionesCSal
        '
        Me.txtnumericCantidadCamionesCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnumericCantidadCamionesCSal.Location = New System.Drawing.Point(405, 30)
        Me.txtnumericCantidadCamionesCSal.MaskInput = "nnn"
        Me.txtnumericCantidadCamionesCSal.Name = "txtnumericCantidadCamionesCSal"
        Me.txtnumericCantidadCamionesCSal.Size = New System.Drawing.Size(40, 21)
        Me.txtnumericCantidadCamionesCSal.TabIndex = 203
        '
        'UltraToolTipInfo51
        '
        UltraToolTipInfo51.ToolTipText = "Cantidad de Camiones a utilizar"
        UltraToolTipManager1.SetUltraToolTip(Me.txtnumericCantidadCamionesCSal, UltraToolTipInfo51)
        '
        'txtNumericPTCFFCCCSal
        '
        Me.txtNumericPTCFFCCCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCFFCCCSal.Location = New System.Drawing.Point(369, 51)
        Me.txtNumericPTCFFCCCSal.MaskInput = "nnn"
        Me.txtNumericPTCFFCCCSal.Name = "txtNumericPTCFFCCCSal"
        Me.txtNumericPTCFFCCCSal.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCFFCCCSal.TabIndex = 201
        '
        'UltraToolTipInfo52
        '
        UltraToolTipInfo52.ToolTipText = "Porcentaje de carga o descarga en FFFC"
        UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCFFCCCSal, UltraToolTipInfo52)
        '
        'txtNumericPTCCamionesCSal
        '
        Me.txtNumericPTCCamionesCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCCamionesCSal.Location = New System.Drawing.Point(369, 30)
        Me.txtNumericPTCCamionesCSal.MaskInput = "nnn"
        Me.txtNumericPTCCamionesCSal.Name = "txtNumericPTCCamionesCSal"
        Me.txtNumericPTCCamionesCSal.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCCamionesCSal.TabIndex = 200
        '
        'UltraToolTipInfo53
        '
        UltraToolTipInfo53.ToolTipText = "Porcentaje de carga o descarga en camión"
        UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCCamionesCSal, UltraToolTipInfo53)
        '
        'txtNumericGanchosTotalesCSal
        '
        Me.txtNumericGanchosTotalesCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericGanchosTotalesCSal.Location = New System.Drawing.Point(159, 79)
        Me.txtNumericGanchosTotalesCSal.MaskInput = "nn"
        Me.txtNumericGanchosTotalesCSal.Name = "txtNumericGanchosTotalesCSal"
        Me.txtNumericGanchosTotalesCSal.Size = New System.Drawing.Size(81, 21)
        Me.txtNumericGanchosTotalesCSal.TabIndex = 199
        Me.txtNumericGanchosTotalesCSal.Tag = "REQUERIDO"
        '
        'txtNumericToneladasTotalCSal
        '
        Appearance711.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNumericToneladasTotalCSal.Appearance = Appearance711
        Me.txtNumericToneladasTotalCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericToneladasTotalCSal.Location = New System.Drawing.Point(159, 57)
        Me.txtNumericToneladasTotalCSal.MaskInput = "nnnnnnn.nn"
        Me.txtNumericToneladasTotalCSal.Name = "txtNumericToneladasTotalCSal"
        Me.txtNumericToneladasTotalCSal.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtNumericToneladasTotalCSal.Size = New System.Drawing.Size(81, 21)
        Me.txtNumericToneladasTotalCSal.TabIndex = 198
        Me.txtNumericToneladasTotalCSal.Tag = "REQUERIDO"
        '
        'dtpFechaFinOperacionCSal
        '
        Me.dtpFechaFinOperacionCSal.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaFinOperacionCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaFinOperacionCSal.Location = New System.Drawing.Point(159, 32)
        Me.dtpFechaFinOperacionCSal.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaFinOperacionCSal.Name = "dtpFechaFinOperacionCSal"
        Me.dtpFechaFinOperacionCSal.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaFinOperacionCSal.TabIndex = 197
        Me.dtpFechaFinOperacionCSal.Tag = "REQUERIDO"
        Me.dtpFechaFinOperacionCSal.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'dtpFechaDeIniOperacionCSal
        '
        Me.dtpFechaDeIniOperacionCSal.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaDeIniOperacionCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeIniOperacionCSal.Location = New System.Drawing.Point(159, 9)
        Me.dtpFechaDeIniOperacionCSal.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaDeIniOperacionCSal.Name = "dtpFechaDeIniOperacionCSal"
        Me.dtpFechaDeIniOperacionCSal.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaDeIniOperacionCSal.TabIndex = 196
        Me.dtpFechaDeIniOperacionCSal.Tag = "REQUERIDO"
        Me.dtpFechaDeIniOperacionCSal.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'lblFechaFinOpCSal
        '
        Appearance712.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblFechaFinOpCSal.Appearance = Appearance712
        Me.lblFechaFinOpCSal.Location = New System.Drawing.Point(11, 33)
        Me.lblFechaFinOpCSal.Name = "lblFechaFinOpCSal"
        Me.lblFechaFinOpCSal.Size = New System.Drawing.Size(155, 19)
        Me.lblFechaFinOpCSal.TabIndex = 206
        Me.lblFechaFinOpCSal.Text = "Fecha de Fin de Operacion"
        '
        'lblFechaInicioOpCSal
        '
        Appearance713.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblFechaInicioOpCSal.Appearance = Appearance713
        Me.lblFechaInicioOpCSal.Location = New System.Drawing.Point(11, 10)
        Me.lblFechaInicioOpCSal.Name = "lblFechaInicioOpCSal"
        Me.lblFechaInicioOpCSal.Size = New System.Drawing.Size(172, 19)
        Me.lblFechaInicioOpCSal.TabIndex = 205
        Me.lblFechaInicioOpCSal.Text = "Fecha de Inicio de Operacion"
        '
        'lblTotTonCSal
        '
        Appearance714.BackColor = System.Drawing.Color.Transparent
        Me.lblTotTonCSal.Appearance = Appearance714
    End Sub

End Class
