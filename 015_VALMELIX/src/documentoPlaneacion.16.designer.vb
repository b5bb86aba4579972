Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga directo a almacen", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de furgones a utilizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de Camiones a utilizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en FFFC", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo20 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en camión", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo17 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga en camión", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance280 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TERMINO_CARGA", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance282 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Porcentaje de carga o descarga directo a almacen", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cantidad de furgones a utilizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        '
        'UTabImportacionDatos
        '
        Me.UTabImportacionDatos.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage6
        '
        Me.UltraTabSharedControlsPage6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage6.Name = "UltraTabSharedControlsPage6"
        Me.UltraTabSharedControlsPage6.Size = New System.Drawing.Size(721, 210)
        '
        'txtNumericGanchosTotalesImpo
        '
        Me.txtNumericGanchosTotalesImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericGanchosTotalesImpo.Location = New System.Drawing.Point(159, 79)
        Me.txtNumericGanchosTotalesImpo.MaskInput = "nn"
        Me.txtNumericGanchosTotalesImpo.Name = "txtNumericGanchosTotalesImpo"
        Me.txtNumericGanchosTotalesImpo.Size = New System.Drawing.Size(81, 21)
        Me.txtNumericGanchosTotalesImpo.TabIndex = 3
        Me.txtNumericGanchosTotalesImpo.Tag = "REQUERIDO"
        '
        'txtnumerictoneladastotalimpo
        '
        Appearance235.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtnumerictoneladastotalimpo.Appearance = Appearance235
        Me.txtnumerictoneladastotalimpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnumerictoneladastotalimpo.Location = New System.Drawing.Point(159, 57)
        Me.txtnumerictoneladastotalimpo.MaskInput = "nnnnnnn.nn"
        Me.txtnumerictoneladastotalimpo.Name = "txtnumerictoneladastotalimpo"
        Me.txtnumerictoneladastotalimpo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtnumerictoneladastotalimpo.Size = New System.Drawing.Size(81, 21)
        Me.txtnumerictoneladastotalimpo.TabIndex = 2
        Me.txtnumerictoneladastotalimpo.Tag = "REQUERIDO"
        '
        'dtpFechaDeIniOperacionImpo
        '
        Me.dtpFechaDeIniOperacionImpo.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaDeIniOperacionImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeIniOperacionImpo.Location = New System.Drawing.Point(159, 9)
        Me.dtpFechaDeIniOperacionImpo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaDeIniOperacionImpo.Name = "dtpFechaDeIniOperacionImpo"
        Me.dtpFechaDeIniOperacionImpo.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaDeIniOperacionImpo.TabIndex = 0
        Me.dtpFechaDeIniOperacionImpo.Tag = "REQUERIDO"
        Me.dtpFechaDeIniOperacionImpo.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'dtpFechaFinOperacionImpo
        '
        Me.dtpFechaFinOperacionImpo.DateTime = New Date(2008, 10, 22, 0, 0, 0, 0)
        Me.dtpFechaFinOperacionImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaFinOperacionImpo.Location = New System.Drawing.Point(159, 32)
        Me.dtpFechaFinOperacionImpo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaFinOperacionImpo.Name = "dtpFechaFinOperacionImpo"
        Me.dtpFechaFinOperacionImpo.Size = New System.Drawing.Size(114, 21)
        Me.dtpFechaFinOperacionImpo.TabIndex = 1
        Me.dtpFechaFinOperacionImpo.Tag = "REQUERIDO"
        Me.dtpFechaFinOperacionImpo.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'lblTotTonImpo
        '
        Appearance253.BackColor = System.Drawing.Color.Transparent
        Me.lblTotTonImpo.Appearance = Appearance253
        Me.lblTotTonImpo.Location = New System.Drawing.Point(11, 58)
        Me.lblTotTonImpo.Name = "lblTotTonImpo"
        Me.lblTotTonImpo.Size = New System.Drawing.Size(103, 19)
        Me.lblTotTonImpo.TabIndex = 201
        Me.lblTotTonImpo.Text = "Toneladas Totales"
        '
        'lblCamionesImpo
        '
        Appearance254.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCamionesImpo.Appearance = Appearance254
        Me.lblCamionesImpo.AutoSize = True
        Me.lblCamionesImpo.Location = New System.Drawing.Point(309, 31)
        Me.lblCamionesImpo.Name = "lblCamionesImpo"
        Me.lblCamionesImpo.Size = New System.Drawing.Size(55, 14)
        Me.lblCamionesImpo.TabIndex = 199
        Me.lblCamionesImpo.Text = "Camiones"
        '
        'lblFFCCCImpo
        '
        Appearance246.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFFCCCImpo.Appearance = Appearance246
        Me.lblFFCCCImpo.AutoSize = True
        Me.lblFFCCCImpo.Location = New System.Drawing.Point(309, 52)
        Me.lblFFCCCImpo.Name = "lblFFCCCImpo"
        Me.lblFFCCCImpo.Size = New System.Drawing.Size(34, 14)
        Me.lblFFCCCImpo.TabIndex = 200
        Me.lblFFCCCImpo.Text = "FFCC"
        '
        'txtNumericpctalmacenImpo
        '
        Me.txtNumericpctalmacenImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericpctalmacenImpo.Location = New System.Drawing.Point(369, 73)
        Me.txtNumericpctalmacenImpo.MaskInput = "nnn"
        Me.txtNumericpctalmacenImpo.Name = "txtNumericpctalmacenImpo"
        Me.txtNumericpctalmacenImpo.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericpctalmacenImpo.TabIndex = 6
        UltraToolTipInfo9.ToolTipText = "Porcentaje de carga o descarga directo a almacen"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericpctalmacenImpo, UltraToolTipInfo9)
        '
        'lblTotGanchosImpo
        '
        Appearance251.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblTotGanchosImpo.Appearance = Appearance251
        Me.lblTotGanchosImpo.Location = New System.Drawing.Point(11, 80)
        Me.lblTotGanchosImpo.Name = "lblTotGanchosImpo"
        Me.lblTotGanchosImpo.Size = New System.Drawing.Size(103, 19)
        Me.lblTotGanchosImpo.TabIndex = 202
        Me.lblTotGanchosImpo.Text = "Ganchos Totales"
        '
        'txtNumericCantidadFFCCImpo
        '
        Me.txtNumericCantidadFFCCImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericCantidadFFCCImpo.Location = New System.Drawing.Point(405, 51)
        Me.txtNumericCantidadFFCCImpo.MaskInput = "nnn"
        Me.txtNumericCantidadFFCCImpo.Name = "txtNumericCantidadFFCCImpo"
        Me.txtNumericCantidadFFCCImpo.Size = New System.Drawing.Size(40, 21)
        Me.txtNumericCantidadFFCCImpo.TabIndex = 8
        UltraToolTipInfo10.ToolTipText = "Cantidad de furgones a utilizar"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericCantidadFFCCImpo, UltraToolTipInfo10)
        '
        'lblAlmacenImpo
        '
        Appearance250.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblAlmacenImpo.Appearance = Appearance250
        Me.lblAlmacenImpo.AutoSize = True
        Me.lblAlmacenImpo.Location = New System.Drawing.Point(309, 74)
        Me.lblAlmacenImpo.Name = "lblAlmacenImpo"
        Me.lblAlmacenImpo.Size = New System.Drawing.Size(48, 14)
        Me.lblAlmacenImpo.TabIndex = 203
        Me.lblAlmacenImpo.Text = "Almacen "
        '
        'txtnumericCantidadCamionesImpo
        '
        Me.txtnumericCantidadCamionesImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnumericCantidadCamionesImpo.Location = New System.Drawing.Point(405, 30)
        Me.txtnumericCantidadCamionesImpo.MaskInput = "nnn"
        Me.txtnumericCantidadCamionesImpo.Name = "txtnumericCantidadCamionesImpo"
        Me.txtnumericCantidadCamionesImpo.Size = New System.Drawing.Size(40, 21)
        Me.txtnumericCantidadCamionesImpo.TabIndex = 7
        UltraToolTipInfo11.ToolTipText = "Cantidad de Camiones a utilizar"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtnumericCantidadCamionesImpo, UltraToolTipInfo11)
        '
        'lblFechaFinOpImpo
        '
        Appearance249.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaFinOpImpo.Appearance = Appearance249
        Me.lblFechaFinOpImpo.Location = New System.Drawing.Point(11, 33)
        Me.lblFechaFinOpImpo.Name = "lblFechaFinOpImpo"
        Me.lblFechaFinOpImpo.Size = New System.Drawing.Size(155, 19)
        Me.lblFechaFinOpImpo.TabIndex = 198
        Me.lblFechaFinOpImpo.Text = "Fecha de Fin de Operacion"
        '
        'txtNumericPTCFFCCImpo
        '
        Me.txtNumericPTCFFCCImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCFFCCImpo.Location = New System.Drawing.Point(369, 51)
        Me.txtNumericPTCFFCCImpo.MaskInput = "nnn"
        Me.txtNumericPTCFFCCImpo.Name = "txtNumericPTCFFCCImpo"
        Me.txtNumericPTCFFCCImpo.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCFFCCImpo.TabIndex = 5
        UltraToolTipInfo12.ToolTipText = "Porcentaje de carga o descarga en FFFC"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCFFCCImpo, UltraToolTipInfo12)
        '
        'lblFechaInicioOpImpo
        '
        Appearance248.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaInicioOpImpo.Appearance = Appearance248
        Me.lblFechaInicioOpImpo.Location = New System.Drawing.Point(11, 10)
        Me.lblFechaInicioOpImpo.Name = "lblFechaInicioOpImpo"
        Me.lblFechaInicioOpImpo.Size = New System.Drawing.Size(155, 19)
        Me.lblFechaInicioOpImpo.TabIndex = 197
        Me.lblFechaInicioOpImpo.Text = "Fecha de Inicio de Operacion"
        '
        'txtNumericPTCCamionesImpo
        '
        Me.txtNumericPTCCamionesImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPTCCamionesImpo.Location = New System.Drawing.Point(369, 30)
        Me.txtNumericPTCCamionesImpo.MaskInput = "nnn"
        Me.txtNumericPTCCamionesImpo.Name = "txtNumericPTCCamionesImpo"
        Me.txtNumericPTCCamionesImpo.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPTCCamionesImpo.TabIndex = 4
        UltraToolTipInfo20.ToolTipText = "Porcentaje de carga o descarga en camión"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPTCCamionesImpo, UltraToolTipInfo20)
        '
        'lblCantImpo
        '
        Appearance252.BackColor = System.Drawing.Color.Transparent
        Me.lblCantImpo.Appearance = Appearance252
        Me.lblCantImpo.AutoSize = True
        Me.lblCantImpo.Location = New System.Drawing.Point(403, 17)
        Me.lblCantImpo.Name = "lblCantImpo"
        Me.lblCantImpo.Size = New System.Drawing.Size(50, 14)
        Me.lblCantImpo.TabIndex = 194
        Me.lblCantImpo.Text = "Cantidad"
        '
        'lblPorcImpo
        '
        Appearance239.BackColor = System.Drawing.Color.Transparent
        Me.lblPorcImpo.Appearance = Appearance239
        Me.lblPorcImpo.AutoSize = True
        Me.lblPorcImpo.Location = New System.Drawing.Point(376, 17)
        Me.lblPorcImpo.Name = "lblPorcImpo"
        Me.lblPorcImpo.Size = New System.Drawing.Size(14, 14)
        Me.lblPorcImpo.TabIndex = 192
        Me.lblPorcImpo.Text = "%"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.lblobservacionesturisticas)
        Me.UltraTabPageControl1.Controls.Add(Me.txtObservacionesTuristicas)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNumericCantidadPasajeros)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel41)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(723, 340)
        '
        'lblobservacionesturisticas
        '
        Appearance214.FontData.BoldAsString = "True"
        Me.lblobservacionesturisticas.Appearance = Appearance214
        Me.lblobservacionesturisticas.Location = New System.Drawing.Point(5, 67)
        Me.lblobservacionesturisticas.Name = "lblobservacionesturisticas"
        Me.lblobservacionesturisticas.Size = New System.Drawing.Size(100, 15)
        Me.lblobservacionesturisticas.TabIndex = 206
        Me.lblobservacionesturisticas.Text = "Observaciones"
        '
        'txtObservacionesTuristicas
        '
        Me.txtObservacionesTuristicas.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtObservacionesTuristicas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtObservacionesTuristicas.Location = New System.Drawing.Point(0, 90)
        Me.txtObservacionesTuristicas.MaxLength = 500
        Me.txtObservacionesTuristicas.Multiline = True
        Me.txtObservacionesTuristicas.Name = "txtObservacionesTuristicas"
        Me.txtObservacionesTuristicas.NullText = "SIN COMENTARIOS"
        Me.txtObservacionesTuristicas.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacionesTuristicas.Size = New System.Drawing.Size(723, 250)
        Me.txtObservacionesTuristicas.TabIndex = 205
        '
        'txtNumericCantidadPasajeros
        '
        Me.txtNumericCantidadPasajeros.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericCantidadPasajeros.Location = New System.Drawing.Point(131, 15)
        Me.txtNumericCantidadPasajeros.MaskInput = "nnnnn"
        Me.txtNumericCantidadPasajeros.Name = "txtNumericCantidadPasajeros"
        Me.txtNumericCantidadPasajeros.Size = New System.Drawing.Size(65, 21)
        Me.txtNumericCantidadPasajeros.TabIndex = 197
        UltraToolTipInfo17.ToolTipText = "Porcentaje de carga o descarga en camión"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericCantidadPasajeros, UltraToolTipInfo17)
        '
        'UltraLabel41
        '
        Appearance256.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel41.Appearance = Appearance256
        Me.UltraLabel41.AutoSize = True
        Me.UltraLabel41.Location = New System.Drawing.Point(18, 17)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(119, 14)
        Me.UltraLabel41.TabIndex = 204
        Me.UltraLabel41.Text = "Cantidad de Pasajeros"
        '
        'UltraTabPageControl45
        '
        Me.UltraTabPageControl45.Controls.Add(Me.UTabCabotajeEntradaDatos)
        Me.UltraTabPageControl45.Controls.Add(Me.lblTerminoCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.cmbTerminoCargaCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.txtNumericPctAlmacenCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.txtNumericCantidadFFCCCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.txtnumericCantidadCamionesCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.txtNumericPTCFFCCCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.txtNumericPTCCamionesCent)
        Me.UltraTabPageControl45.Controls.Add(Me.txtNumericGanchosTotalesCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.txtNumericToneladasTotalCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.dtpFechaFinOperacionCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.dtpFechaDeIniOperacionCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.lblFechaFinOpCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.lblFechaInicioOpCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.lblTotTonCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.lblCamionesCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.lblFFCCCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.UltraLabel70)
        Me.UltraTabPageControl45.Controls.Add(Me.lblAlmacenCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.lblPorcCEnt)
        Me.UltraTabPageControl45.Controls.Add(Me.lblCantCEnt)
        Me.UltraTabPageControl45.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl45.Name = "UltraTabPageControl45"
        Me.UltraTabPageControl45.Size = New System.Drawing.Size(723, 340)
        '
        'UTabCabotajeEntradaDatos
        '
        Appearance255.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UTabCabotajeEntradaDatos.ActiveTabAppearance = Appearance255
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl47)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl48)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl49)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl50)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl51)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl52)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl53)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl54)
        Me.UTabCabotajeEntradaDatos.Controls.Add(Me.UltraTabPageControl55)
        Me.UTabCabotajeEntradaDatos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UTabCabotajeEntradaDatos.Location = New System.Drawing.Point(0, 107)
        Me.UTabCabotajeEntradaDatos.Name = "UTabCabotajeEntradaDatos"
        Appearance245.BackColor = System.Drawing.Color.Beige
        Me.UTabCabotajeEntradaDatos.SelectedTabAppearance = Appearance245
        Me.UTabCabotajeEntradaDatos.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UTabCabotajeEntradaDatos.Size = New System.Drawing.Size(723, 233)
        Me.UTabCabotajeEntradaDatos.TabIndex = 216
        Me.UTabCabotajeEntradaDatos.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab2.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab2.TabPage = Me.UltraTabPageControl51
        UltraTab2.Text = "Carga General"
        UltraTab9.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab9.TabPage = Me.UltraTabPageControl50
        UltraTab9.Text = "Contenedores"
        UltraTab7.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab7.TabPage = Me.UltraTabPageControl49
        UltraTab7.Text = "Vehiculos"
        UltraTab4.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab4.TabPage = Me.UltraTabPageControl47
        UltraTab4.Text = "Equipos"
        UltraTab5.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab5.TabPage = Me.UltraTabPageControl52
        UltraTab5.Text = "Maniobristas"
        UltraTab3.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab3.TabPage = Me.UltraTabPageControl48
        UltraTab3.Text = "Navieras"
        UltraTab6.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab6.TabPage = Me.UltraTabPageControl53
        UltraTab6.Text = "Agente Aduanal"
        UltraTab1.TabPage = Me.UltraTabPageControl55
        UltraTab1.Text = "Recintos"
        UltraTab8.AllowMoving = Infragistics.Win.DefaultableBoolean.[False]
        UltraTab8.TabPage = Me.UltraTabPageControl54
        UltraTab8.Text = "Observaciones"
        Me.UTabCabotajeEntradaDatos.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab9, UltraTab7, UltraTab4, UltraTab5, UltraTab3, UltraTab6, UltraTab1, UltraTab8})
        Me.UTabCabotajeEntradaDatos.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(721, 210)
        '
        'lblTerminoCEnt
        '
        Me.lblTerminoCEnt.AutoSize = True
        Me.lblTerminoCEnt.Location = New System.Drawing.Point(467, 30)
        Me.lblTerminoCEnt.Name = "lblTerminoCEnt"
        Me.lblTerminoCEnt.Size = New System.Drawing.Size(46, 14)
        Me.lblTerminoCEnt.TabIndex = 215
        Me.lblTerminoCEnt.Text = "Termino"
        '
        'cmbTerminoCargaCEnt
        '
        Me.cmbTerminoCargaCEnt.AutoEdit = False
        Me.cmbTerminoCargaCEnt.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTerminoCargaCEnt.DataSource = Me.TERMINOCARGABindingSource
        Appearance281.BackColor = System.Drawing.Color.White
        Appearance281.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance281.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance281.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaCEnt.DisplayLayout.AddNewBox.Appearance = Appearance281
        Me.cmbTerminoCargaCEnt.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance280.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance280.ImageBackground = CType(resources.GetObject("Appearance608.ImageBackground"), System.Drawing.Image)
        Appearance280.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance280.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance280.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCEnt.DisplayLayout.AddNewBox.ButtonAppearance = Appearance280
        Me.cmbTerminoCargaCEnt.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaCEnt.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Popup
        Appearance279.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaCEnt.DisplayLayout.Appearance = Appearance279
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn7})
        Me.cmbTerminoCargaCEnt.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Appearance278.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance278.FontData.Name = "Trebuchet MS"
        Appearance278.FontData.SizeInPoints = 9.0!
        Appearance278.ForeColor = System.Drawing.Color.White
        Appearance278.TextHAlignAsString = "Right"
        Me.cmbTerminoCargaCEnt.DisplayLayout.CaptionAppearance = Appearance278
        Me.cmbTerminoCargaCEnt.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbTerminoCargaCEnt.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaCEnt.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbTerminoCargaCEnt.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbTerminoCargaCEnt.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbTerminoCargaCEnt.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaCEnt.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbTerminoCargaCEnt.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance277.FontData.BoldAsString = "True"
        Appearance277.FontData.Name = "Trebuchet MS"
        Appearance277.FontData.SizeInPoints = 10.0!
        Appearance277.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance277.ImageBackground = CType(resources.GetObject("Appearance611.ImageBackground"), System.Drawing.Image)
        Appearance277.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance277.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCEnt.DisplayLayout.GroupByBox.Appearance = Appearance277
        Me.cmbTerminoCargaCEnt.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Popup
        Appearance276.BackColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.CardAreaAppearance = Appearance276
        Appearance275.BorderColor = System.Drawing.Color.Transparent
        Appearance275.FontData.Name = "Verdana"
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.CellAppearance = Appearance275
        Appearance274.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance274.ImageBackground = CType(resources.GetObject("Appearance614.ImageBackground"), System.Drawing.Image)
        Appearance274.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance274.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.CellButtonAppearance = Appearance274
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance273.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.FilterCellAppearance = Appearance273
        Appearance272.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance272.ImageBackground = CType(resources.GetObject("Appearance616.ImageBackground"), System.Drawing.Image)
        Appearance272.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.FilterClearButtonAppearance = Appearance272
        Appearance271.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance271.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.FilterRowPromptAppearance = Appearance271
        Appearance270.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance270.FontData.BoldAsString = "True"
        Appearance270.FontData.Name = "Trebuchet MS"
        Appearance270.FontData.SizeInPoints = 10.0!
        Appearance270.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance270.ImageBackground = CType(resources.GetObject("Appearance618.ImageBackground"), System.Drawing.Image)
        Appearance270.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance270.TextHAlignAsString = "Left"
        Appearance270.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.HeaderAppearance = Appearance270
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance269.BorderColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.RowAppearance = Appearance269
        Appearance286.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.RowSelectorAppearance = Appearance286
        Appearance267.BorderColor = System.Drawing.Color.Transparent
        Appearance267.ForeColor = System.Drawing.Color.Black
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.SelectedCellAppearance = Appearance267
        Appearance268.BorderColor = System.Drawing.Color.Transparent
        Appearance268.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance268.ImageBackground = CType(resources.GetObject("Appearance622.ImageBackground"), System.Drawing.Image)
        Appearance268.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance268.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.SelectedRowAppearance = Appearance268
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaCEnt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance283.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance283.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance283
        Appearance282.ImageBackground = CType(resources.GetObject("Appearance624.ImageBackground"), System.Drawing.Image)
        Appearance282.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance282
        Appearance265.ImageBackground = CType(resources.GetObject("Appearance625.ImageBackground"), System.Drawing.Image)
        Appearance265.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance265.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance265
        Appearance264.ImageBackground = CType(resources.GetObject("Appearance626.ImageBackground"), System.Drawing.Image)
        Appearance264.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance264
        Appearance263.ImageBackground = CType(resources.GetObject("Appearance627.ImageBackground"), System.Drawing.Image)
        Appearance263.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance263.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance263
        Me.cmbTerminoCargaCEnt.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.cmbTerminoCargaCEnt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cmbTerminoCargaCEnt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTerminoCargaCEnt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cmbTerminoCargaCEnt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmbTerminoCargaCEnt.DisplayMember = "NOMBRE"
        Me.cmbTerminoCargaCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTerminoCargaCEnt.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbTerminoCargaCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbTerminoCargaCEnt.LimitToList = True
        Me.cmbTerminoCargaCEnt.Location = New System.Drawing.Point(518, 28)
        Me.cmbTerminoCargaCEnt.Name = "cmbTerminoCargaCEnt"
        Me.cmbTerminoCargaCEnt.NullText = "Falta Seleccionar"
        Me.cmbTerminoCargaCEnt.Size = New System.Drawing.Size(113, 22)
        Me.cmbTerminoCargaCEnt.TabIndex = 214
        Me.cmbTerminoCargaCEnt.Tag = "cmblist"
        Me.cmbTerminoCargaCEnt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaCEnt.ValueMember = "NID"
        '
        'txtNumericPctAlmacenCEnt
        '
        Me.txtNumericPctAlmacenCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPctAlmacenCEnt.Location = New System.Drawing.Point(369, 73)
        Me.txtNumericPctAlmacenCEnt.MaskInput = "nnn"
        Me.txtNumericPctAlmacenCEnt.Name = "txtNumericPctAlmacenCEnt"
        Me.txtNumericPctAlmacenCEnt.Size = New System.Drawing.Size(30, 21)
        Me.txtNumericPctAlmacenCEnt.TabIndex = 202
        UltraToolTipInfo2.ToolTipText = "Porcentaje de carga o descarga directo a almacen"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericPctAlmacenCEnt, UltraToolTipInfo2)
        '
        'txtNumericCantidadFFCCCEnt
        '
        Me.txtNumericCantidadFFCCCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericCantidadFFCCCEnt.Location = New System.Drawing.Point(405, 51)
        Me.txtNumericCantidadFFCCCEnt.MaskInput = "nnn"
        Me.txtNumericCantidadFFCCCEnt.Name = "txtNumericCantidadFFCCCEnt"
        Me.txtNumericCantidadFFCCCEnt.Size = New System.Drawing.Size(40, 21)
        Me.txtNumericCantidadFFCCCEnt.TabIndex = 204
        UltraToolTipInfo3.ToolTipText = "Cantidad de furgones a utilizar"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericCantidadFFCCCEnt, UltraToolTipInfo3)
        '
        'txtnumericCantidadCamionesCEnt
        '
        Me.txtnumericCantidadCamionesCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnumericCantidadCamionesCEnt.Location = New System.Drawing.Point(405, 30)
        Me.txtnumericCantidadCamionesCEnt.MaskInput = "nnn"
        Me.txtnumericCantidadCamionesCEnt.Name = "txtnumericCantidadCamionesCEnt"
        Me.txtnumericCantidadCamionesCEnt.Size = New System.Drawing.Size(40, 21)
        Me.txtnumericCantidadCamionesCEnt.TabIndex = 203
    End Sub

End Class
