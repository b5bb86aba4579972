Partial Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si marca esta opción, se cargara el documento que previamente guardo como Documento " & _
                "Base o Documento Plantilla", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.tabPageCargaImpo.Controls.Add(Me.txtIDTipo_Carga_Impo)
        Me.tabPageCargaImpo.Controls.Add(Me.txtDescarga_Prevista_Impo)
        Me.tabPageCargaImpo.Controls.Add(Me.lblDescProvImpo)
        Me.tabPageCargaImpo.Controls.Add(Me.txtTonelaje_Estimado_Impo)
        Me.tabPageCargaImpo.Controls.Add(Me.lblTonEstImpo)
        Me.tabPageCargaImpo.Controls.Add(Me.txtDescrip_CargaImpo)
        Me.tabPageCargaImpo.Controls.Add(Me.lblDescripCargaImpo)
        Me.tabPageCargaImpo.Controls.Add(Me.btnBuscarTipoCargaImportacion)
        Me.tabPageCargaImpo.Controls.Add(Me.txtTipo_Carga_Impo)
        Me.tabPageCargaImpo.Controls.Add(Me.lblCargaImpo)
        Me.tabPageCargaImpo.Location = New System.Drawing.Point(1, 22)
        Me.tabPageCargaImpo.Name = "tabPageCargaImpo"
        Me.tabPageCargaImpo.Size = New System.Drawing.Size(506, 137)
        '
        'txtIDTipo_Carga_Impo
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIDTipo_Carga_Impo.Appearance = Appearance3
        Me.txtIDTipo_Carga_Impo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtIDTipo_Carga_Impo.Location = New System.Drawing.Point(50, 31)
        Me.txtIDTipo_Carga_Impo.Name = "txtIDTipo_Carga_Impo"
        Me.txtIDTipo_Carga_Impo.Size = New System.Drawing.Size(36, 21)
        Me.txtIDTipo_Carga_Impo.TabIndex = 0
        Me.txtIDTipo_Carga_Impo.Tag = ""
        Me.txtIDTipo_Carga_Impo.Visible = False
        '
        'txtDescarga_Prevista_Impo
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescarga_Prevista_Impo.Appearance = Appearance9
        Me.txtDescarga_Prevista_Impo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDescarga_Prevista_Impo.Location = New System.Drawing.Point(422, 78)
        Me.txtDescarga_Prevista_Impo.MaskInput = "{double:9.2}"
        Me.txtDescarga_Prevista_Impo.Name = "txtDescarga_Prevista_Impo"
        Me.txtDescarga_Prevista_Impo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtDescarga_Prevista_Impo.Size = New System.Drawing.Size(78, 21)
        Me.txtDescarga_Prevista_Impo.TabIndex = 5
        Me.txtDescarga_Prevista_Impo.Tag = ""
        '
        'lblDescProvImpo
        '
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblDescProvImpo.Appearance = Appearance4
        Me.lblDescProvImpo.Location = New System.Drawing.Point(263, 80)
        Me.lblDescProvImpo.Name = "lblDescProvImpo"
        Me.lblDescProvImpo.Size = New System.Drawing.Size(163, 17)
        Me.lblDescProvImpo.TabIndex = 25
        Me.lblDescProvImpo.Text = "Descarga Prevista por Día(Tm)"
        '
        'txtTonelaje_Estimado_Impo
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTonelaje_Estimado_Impo.Appearance = Appearance5
        Me.txtTonelaje_Estimado_Impo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTonelaje_Estimado_Impo.Location = New System.Drawing.Point(400, 31)
        Me.txtTonelaje_Estimado_Impo.MaskInput = "{double:9.2}"
        Me.txtTonelaje_Estimado_Impo.Name = "txtTonelaje_Estimado_Impo"
        Me.txtTonelaje_Estimado_Impo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTonelaje_Estimado_Impo.Size = New System.Drawing.Size(100, 21)
        Me.txtTonelaje_Estimado_Impo.TabIndex = 4
        Me.txtTonelaje_Estimado_Impo.Tag = ""
        '
        'lblTonEstImpo
        '
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblTonEstImpo.Appearance = Appearance14
        Me.lblTonEstImpo.Location = New System.Drawing.Point(263, 31)
        Me.lblTonEstImpo.Name = "lblTonEstImpo"
        Me.lblTonEstImpo.Size = New System.Drawing.Size(128, 12)
        Me.lblTonEstImpo.TabIndex = 24
        Me.lblTonEstImpo.Text = "Tonalaje Estimado(Tm)"
        '
        'txtDescrip_CargaImpo
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescrip_CargaImpo.Appearance = Appearance19
        Me.txtDescrip_CargaImpo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescrip_CargaImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDescrip_CargaImpo.Location = New System.Drawing.Point(13, 78)
        Me.txtDescrip_CargaImpo.MaxLength = 40
        Me.txtDescrip_CargaImpo.Multiline = True
        Me.txtDescrip_CargaImpo.Name = "txtDescrip_CargaImpo"
        Me.txtDescrip_CargaImpo.Size = New System.Drawing.Size(238, 41)
        Me.txtDescrip_CargaImpo.TabIndex = 3
        Me.txtDescrip_CargaImpo.Tag = ""
        '
        'lblDescripCargaImpo
        '
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblDescripCargaImpo.Appearance = Appearance1
        Me.lblDescripCargaImpo.Location = New System.Drawing.Point(13, 59)
        Me.lblDescripCargaImpo.Name = "lblDescripCargaImpo"
        Me.lblDescripCargaImpo.Size = New System.Drawing.Size(128, 19)
        Me.lblDescripCargaImpo.TabIndex = 23
        Me.lblDescripCargaImpo.Text = "Descripción de la Carga"
        '
        'btnBuscarTipoCargaImportacion
        '
        Me.btnBuscarTipoCargaImportacion.Location = New System.Drawing.Point(230, 31)
        Me.btnBuscarTipoCargaImportacion.Name = "btnBuscarTipoCargaImportacion"
        Me.btnBuscarTipoCargaImportacion.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarTipoCargaImportacion.TabIndex = 2
        Me.btnBuscarTipoCargaImportacion.Text = "?"
        '
        'txtTipo_Carga_Impo
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTipo_Carga_Impo.Appearance = Appearance29
        Me.txtTipo_Carga_Impo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTipo_Carga_Impo.Location = New System.Drawing.Point(50, 31)
        Me.txtTipo_Carga_Impo.Name = "txtTipo_Carga_Impo"
        Me.txtTipo_Carga_Impo.Size = New System.Drawing.Size(174, 21)
        Me.txtTipo_Carga_Impo.TabIndex = 1
        Me.txtTipo_Carga_Impo.Tag = ""
        '
        'lblCargaImpo
        '
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblCargaImpo.Appearance = Appearance30
        Me.lblCargaImpo.Location = New System.Drawing.Point(13, 31)
        Me.lblCargaImpo.Name = "lblCargaImpo"
        Me.lblCargaImpo.Size = New System.Drawing.Size(40, 17)
        Me.lblCargaImpo.TabIndex = 16
        Me.lblCargaImpo.Text = "Carga"
        '
        'tabPageCargaExpo
        '
        Me.tabPageCargaExpo.Controls.Add(Me.txtIDTipo_Carga_Expo)
        Me.tabPageCargaExpo.Controls.Add(Me.txtCarga_Prevista_Expo)
        Me.tabPageCargaExpo.Controls.Add(Me.txtTonelaje_Estimado_Expo)
        Me.tabPageCargaExpo.Controls.Add(Me.lblCargaPrevImpo)
        Me.tabPageCargaExpo.Controls.Add(Me.txtTipo_Carga_Expo)
        Me.tabPageCargaExpo.Controls.Add(Me.lblTonEstExpo)
        Me.tabPageCargaExpo.Controls.Add(Me.lblCargaExpo)
        Me.tabPageCargaExpo.Controls.Add(Me.txtDescrip_CargaExpo)
        Me.tabPageCargaExpo.Controls.Add(Me.btnBuscarTipoCargaExportacion)
        Me.tabPageCargaExpo.Controls.Add(Me.lblDescripCargaExpo)
        Me.tabPageCargaExpo.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageCargaExpo.Name = "tabPageCargaExpo"
        Me.tabPageCargaExpo.Size = New System.Drawing.Size(506, 137)
        '
        'txtIDTipo_Carga_Expo
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIDTipo_Carga_Expo.Appearance = Appearance32
        Me.txtIDTipo_Carga_Expo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtIDTipo_Carga_Expo.Location = New System.Drawing.Point(50, 31)
        Me.txtIDTipo_Carga_Expo.Name = "txtIDTipo_Carga_Expo"
        Me.txtIDTipo_Carga_Expo.Size = New System.Drawing.Size(36, 21)
        Me.txtIDTipo_Carga_Expo.TabIndex = 0
        Me.txtIDTipo_Carga_Expo.Tag = ""
        Me.txtIDTipo_Carga_Expo.Visible = False
        '
        'txtCarga_Prevista_Expo
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtCarga_Prevista_Expo.Appearance = Appearance33
        Me.txtCarga_Prevista_Expo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtCarga_Prevista_Expo.Location = New System.Drawing.Point(422, 78)
        Me.txtCarga_Prevista_Expo.MaskInput = "{double:9.2}"
        Me.txtCarga_Prevista_Expo.Name = "txtCarga_Prevista_Expo"
        Me.txtCarga_Prevista_Expo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCarga_Prevista_Expo.Size = New System.Drawing.Size(78, 21)
        Me.txtCarga_Prevista_Expo.TabIndex = 5
        Me.txtCarga_Prevista_Expo.Tag = ""
        '
        'txtTonelaje_Estimado_Expo
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTonelaje_Estimado_Expo.Appearance = Appearance35
        Me.txtTonelaje_Estimado_Expo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTonelaje_Estimado_Expo.Location = New System.Drawing.Point(400, 31)
        Me.txtTonelaje_Estimado_Expo.MaskInput = "{double:9.2}"
        Me.txtTonelaje_Estimado_Expo.Name = "txtTonelaje_Estimado_Expo"
        Me.txtTonelaje_Estimado_Expo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTonelaje_Estimado_Expo.Size = New System.Drawing.Size(100, 21)
        Me.txtTonelaje_Estimado_Expo.TabIndex = 4
        Me.txtTonelaje_Estimado_Expo.Tag = ""
        '
        'lblCargaPrevImpo
        '
        Appearance34.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblCargaPrevImpo.Appearance = Appearance34
        Me.lblCargaPrevImpo.Location = New System.Drawing.Point(263, 80)
        Me.lblCargaPrevImpo.Name = "lblCargaPrevImpo"
        Me.lblCargaPrevImpo.Size = New System.Drawing.Size(163, 19)
        Me.lblCargaPrevImpo.TabIndex = 29
        Me.lblCargaPrevImpo.Text = "Carga Prevista por Día(Tm)"
        '
        'txtTipo_Carga_Expo
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTipo_Carga_Expo.Appearance = Appearance36
        Me.txtTipo_Carga_Expo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTipo_Carga_Expo.Location = New System.Drawing.Point(50, 31)
        Me.txtTipo_Carga_Expo.Name = "txtTipo_Carga_Expo"
        Me.txtTipo_Carga_Expo.Size = New System.Drawing.Size(174, 21)
        Me.txtTipo_Carga_Expo.TabIndex = 1
        Me.txtTipo_Carga_Expo.Tag = ""
        '
        'lblTonEstExpo
        '
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblTonEstExpo.Appearance = Appearance37
        Me.lblTonEstExpo.Location = New System.Drawing.Point(263, 31)
        Me.lblTonEstExpo.Name = "lblTonEstExpo"
        Me.lblTonEstExpo.Size = New System.Drawing.Size(128, 15)
        Me.lblTonEstExpo.TabIndex = 32
        Me.lblTonEstExpo.Text = "Tonalaje Estimado(Tm)"
        '
        'lblCargaExpo
        '
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblCargaExpo.Appearance = Appearance27
        Me.lblCargaExpo.Location = New System.Drawing.Point(13, 31)
        Me.lblCargaExpo.Name = "lblCargaExpo"
        Me.lblCargaExpo.Size = New System.Drawing.Size(48, 18)
        Me.lblCargaExpo.TabIndex = 30
        Me.lblCargaExpo.Text = "Carga"
        '
        'txtDescrip_CargaExpo
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescrip_CargaExpo.Appearance = Appearance2
        Me.txtDescrip_CargaExpo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescrip_CargaExpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDescrip_CargaExpo.Location = New System.Drawing.Point(13, 78)
        Me.txtDescrip_CargaExpo.MaxLength = 40
        Me.txtDescrip_CargaExpo.Multiline = True
        Me.txtDescrip_CargaExpo.Name = "txtDescrip_CargaExpo"
        Me.txtDescrip_CargaExpo.Size = New System.Drawing.Size(238, 41)
        Me.txtDescrip_CargaExpo.TabIndex = 3
        Me.txtDescrip_CargaExpo.Tag = ""
        '
        'btnBuscarTipoCargaExportacion
        '
        Me.btnBuscarTipoCargaExportacion.Location = New System.Drawing.Point(230, 31)
        Me.btnBuscarTipoCargaExportacion.Name = "btnBuscarTipoCargaExportacion"
        Me.btnBuscarTipoCargaExportacion.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarTipoCargaExportacion.TabIndex = 2
        Me.btnBuscarTipoCargaExportacion.Text = "?"
        '
        'lblDescripCargaExpo
        '
        Appearance28.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblDescripCargaExpo.Appearance = Appearance28
        Me.lblDescripCargaExpo.Location = New System.Drawing.Point(13, 59)
        Me.lblDescripCargaExpo.Name = "lblDescripCargaExpo"
        Me.lblDescripCargaExpo.Size = New System.Drawing.Size(128, 19)
        Me.lblDescripCargaExpo.TabIndex = 31
        Me.lblDescripCargaExpo.Text = "Descripción de la Carga"
        '
        'tabPageCargaCabotajeEntrada
        '
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.txtIDTipo_Carga_Cab_En)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.txtDescarga_Prevista_Cab_En)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.lblDesCargaPrevCabEn)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.txtTonelaje_Estimado_Cab_En)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.lblTonCabEn)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.txtDescrip_Carga_Cab_En)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.lblDesCargaCabEn)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.btnBuscarTipoCargaCabEn)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.txtTipo_Carga_Cab_En)
        Me.tabPageCargaCabotajeEntrada.Controls.Add(Me.lblCargaCabEn)
        Me.tabPageCargaCabotajeEntrada.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageCargaCabotajeEntrada.Name = "tabPageCargaCabotajeEntrada"
        Me.tabPageCargaCabotajeEntrada.Size = New System.Drawing.Size(506, 137)
        '
        'txtIDTipo_Carga_Cab_En
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIDTipo_Carga_Cab_En.Appearance = Appearance6
        Me.txtIDTipo_Carga_Cab_En.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtIDTipo_Carga_Cab_En.Location = New System.Drawing.Point(50, 31)
        Me.txtIDTipo_Carga_Cab_En.Name = "txtIDTipo_Carga_Cab_En"
        Me.txtIDTipo_Carga_Cab_En.Size = New System.Drawing.Size(36, 21)
        Me.txtIDTipo_Carga_Cab_En.TabIndex = 0
        Me.txtIDTipo_Carga_Cab_En.Tag = ""
        Me.txtIDTipo_Carga_Cab_En.Visible = False
        '
        'txtDescarga_Prevista_Cab_En
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescarga_Prevista_Cab_En.Appearance = Appearance7
        Me.txtDescarga_Prevista_Cab_En.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDescarga_Prevista_Cab_En.Location = New System.Drawing.Point(422, 78)
        Me.txtDescarga_Prevista_Cab_En.MaskInput = "{double:9.2}"
        Me.txtDescarga_Prevista_Cab_En.Name = "txtDescarga_Prevista_Cab_En"
        Me.txtDescarga_Prevista_Cab_En.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtDescarga_Prevista_Cab_En.Size = New System.Drawing.Size(78, 21)
        Me.txtDescarga_Prevista_Cab_En.TabIndex = 5
        Me.txtDescarga_Prevista_Cab_En.Tag = ""
        '
        'lblDesCargaPrevCabEn
        '
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblDesCargaPrevCabEn.Appearance = Appearance8
        Me.lblDesCargaPrevCabEn.Location = New System.Drawing.Point(263, 80)
        Me.lblDesCargaPrevCabEn.Name = "lblDesCargaPrevCabEn"
        Me.lblDesCargaPrevCabEn.Size = New System.Drawing.Size(163, 17)
        Me.lblDesCargaPrevCabEn.TabIndex = 35
        Me.lblDesCargaPrevCabEn.Text = "Descarga Prevista por Día(Tm)"
        '
        'txtTonelaje_Estimado_Cab_En
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTonelaje_Estimado_Cab_En.Appearance = Appearance10
        Me.txtTonelaje_Estimado_Cab_En.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTonelaje_Estimado_Cab_En.Location = New System.Drawing.Point(400, 31)
        Me.txtTonelaje_Estimado_Cab_En.MaskInput = "{double:9.2}"
        Me.txtTonelaje_Estimado_Cab_En.Name = "txtTonelaje_Estimado_Cab_En"
        Me.txtTonelaje_Estimado_Cab_En.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTonelaje_Estimado_Cab_En.Size = New System.Drawing.Size(100, 21)
        Me.txtTonelaje_Estimado_Cab_En.TabIndex = 4
        Me.txtTonelaje_Estimado_Cab_En.Tag = ""
        '
        'lblTonCabEn
        '
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblTonCabEn.Appearance = Appearance11
        Me.lblTonCabEn.Location = New System.Drawing.Point(263, 31)
        Me.lblTonCabEn.Name = "lblTonCabEn"
        Me.lblTonCabEn.Size = New System.Drawing.Size(128, 12)
        Me.lblTonCabEn.TabIndex = 34
        Me.lblTonCabEn.Text = "Tonalaje Estimado(Tm)"
        '
        'txtDescrip_Carga_Cab_En
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescrip_Carga_Cab_En.Appearance = Appearance12
        Me.txtDescrip_Carga_Cab_En.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescrip_Carga_Cab_En.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDescrip_Carga_Cab_En.Location = New System.Drawing.Point(13, 78)
        Me.txtDescrip_Carga_Cab_En.MaxLength = 40
        Me.txtDescrip_Carga_Cab_En.Multiline = True
        Me.txtDescrip_Carga_Cab_En.Name = "txtDescrip_Carga_Cab_En"
        Me.txtDescrip_Carga_Cab_En.Size = New System.Drawing.Size(238, 41)
        Me.txtDescrip_Carga_Cab_En.TabIndex = 3
        Me.txtDescrip_Carga_Cab_En.Tag = ""
        '
        'lblDesCargaCabEn
        '
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblDesCargaCabEn.Appearance = Appearance13
        Me.lblDesCargaCabEn.Location = New System.Drawing.Point(13, 59)
        Me.lblDesCargaCabEn.Name = "lblDesCargaCabEn"
        Me.lblDesCargaCabEn.Size = New System.Drawing.Size(128, 19)
        Me.lblDesCargaCabEn.TabIndex = 33
        Me.lblDesCargaCabEn.Text = "Descripción de la Carga"
        '
        'btnBuscarTipoCargaCabEn
        '
        Me.btnBuscarTipoCargaCabEn.Location = New System.Drawing.Point(230, 31)
        Me.btnBuscarTipoCargaCabEn.Name = "btnBuscarTipoCargaCabEn"
        Me.btnBuscarTipoCargaCabEn.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarTipoCargaCabEn.TabIndex = 2
        Me.btnBuscarTipoCargaCabEn.Text = "?"
        '
        'txtTipo_Carga_Cab_En
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTipo_Carga_Cab_En.Appearance = Appearance16
        Me.txtTipo_Carga_Cab_En.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTipo_Carga_Cab_En.Location = New System.Drawing.Point(50, 31)
        Me.txtTipo_Carga_Cab_En.Name = "txtTipo_Carga_Cab_En"
        Me.txtTipo_Carga_Cab_En.Size = New System.Drawing.Size(174, 21)
        Me.txtTipo_Carga_Cab_En.TabIndex = 1
        Me.txtTipo_Carga_Cab_En.Tag = ""
        '
        'lblCargaCabEn
        '
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblCargaCabEn.Appearance = Appearance17
        Me.lblCargaCabEn.Location = New System.Drawing.Point(13, 31)
        Me.lblCargaCabEn.Name = "lblCargaCabEn"
        Me.lblCargaCabEn.Size = New System.Drawing.Size(40, 17)
        Me.lblCargaCabEn.TabIndex = 26
        Me.lblCargaCabEn.Text = "Carga"
        '
        'tabPageCargaCabotajeSalida
        '
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.txtIDTipo_Carga_CabSal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.txtDescarga_Prevista_Cab_Sal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.txtTonelaje_Estimado_Cab_Sal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.lblCargaPrevCabSal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.txtTipo_Carga_Cab_Sal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.lblTonCabSal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.lblCargaCabSal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.txtDescrip_Carga_Cab_Sal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.btnBuscarTipoCargaCabSal)
        Me.tabPageCargaCabotajeSalida.Controls.Add(Me.lblDesCargaCabSal)
        Me.tabPageCargaCabotajeSalida.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageCargaCabotajeSalida.Name = "tabPageCargaCabotajeSalida"
        Me.tabPageCargaCabotajeSalida.Size = New System.Drawing.Size(506, 137)
        '
        'txtIDTipo_Carga_CabSal
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIDTipo_Carga_CabSal.Appearance = Appearance20
        Me.txtIDTipo_Carga_CabSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtIDTipo_Carga_CabSal.Location = New System.Drawing.Point(50, 31)
        Me.txtIDTipo_Carga_CabSal.Name = "txtIDTipo_Carga_CabSal"
        Me.txtIDTipo_Carga_CabSal.Size = New System.Drawing.Size(36, 21)
        Me.txtIDTipo_Carga_CabSal.TabIndex = 0
        Me.txtIDTipo_Carga_CabSal.Tag = ""
        Me.txtIDTipo_Carga_CabSal.Visible = False
        '
        'txtDescarga_Prevista_Cab_Sal
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescarga_Prevista_Cab_Sal.Appearance = Appearance21
        Me.txtDescarga_Prevista_Cab_Sal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDescarga_Prevista_Cab_Sal.Location = New System.Drawing.Point(422, 78)
        Me.txtDescarga_Prevista_Cab_Sal.MaskInput = "{double:9.2}"
        Me.txtDescarga_Prevista_Cab_Sal.Name = "txtDescarga_Prevista_Cab_Sal"
        Me.txtDescarga_Prevista_Cab_Sal.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtDescarga_Prevista_Cab_Sal.Size = New System.Drawing.Size(78, 21)
        Me.txtDescarga_Prevista_Cab_Sal.TabIndex = 5
        Me.txtDescarga_Prevista_Cab_Sal.Tag = ""
        '
        'txtTonelaje_Estimado_Cab_Sal
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTonelaje_Estimado_Cab_Sal.Appearance = Appearance22
        Me.txtTonelaje_Estimado_Cab_Sal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTonelaje_Estimado_Cab_Sal.Location = New System.Drawing.Point(400, 31)
        Me.txtTonelaje_Estimado_Cab_Sal.MaskInput = "{double:9.2}"
        Me.txtTonelaje_Estimado_Cab_Sal.Name = "txtTonelaje_Estimado_Cab_Sal"
        Me.txtTonelaje_Estimado_Cab_Sal.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTonelaje_Estimado_Cab_Sal.Size = New System.Drawing.Size(100, 21)
        Me.txtTonelaje_Estimado_Cab_Sal.TabIndex = 4
        Me.txtTonelaje_Estimado_Cab_Sal.Tag = ""
        '
        'lblCargaPrevCabSal
        '
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblCargaPrevCabSal.Appearance = Appearance23
        Me.lblCargaPrevCabSal.Location = New System.Drawing.Point(263, 80)
        Me.lblCargaPrevCabSal.Name = "lblCargaPrevCabSal"
        Me.lblCargaPrevCabSal.Size = New System.Drawing.Size(163, 19)
        Me.lblCargaPrevCabSal.TabIndex = 39
        Me.lblCargaPrevCabSal.Text = "Carga Prevista por Día(Tm)"
        '
        'txtTipo_Carga_Cab_Sal
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTipo_Carga_Cab_Sal.Appearance = Appearance24
        Me.txtTipo_Carga_Cab_Sal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtTipo_Carga_Cab_Sal.Location = New System.Drawing.Point(50, 31)
        Me.txtTipo_Carga_Cab_Sal.Name = "txtTipo_Carga_Cab_Sal"
        Me.txtTipo_Carga_Cab_Sal.Size = New System.Drawing.Size(174, 21)
        Me.txtTipo_Carga_Cab_Sal.TabIndex = 1
        Me.txtTipo_Carga_Cab_Sal.Tag = ""
        '
        'lblTonCabSal
        '
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblTonCabSal.Appearance = Appearance25
        Me.lblTonCabSal.Location = New System.Drawing.Point(263, 31)
        Me.lblTonCabSal.Name = "lblTonCabSal"
        Me.lblTonCabSal.Size = New System.Drawing.Size(128, 15)
        Me.lblTonCabSal.TabIndex = 42
        Me.lblTonCabSal.Text = "Tonalaje Estimado(Tm)"
        '
        'lblCargaCabSal
        '
        Appearance38.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblCargaCabSal.Appearance = Appearance38
        Me.lblCargaCabSal.Location = New System.Drawing.Point(13, 31)
        Me.lblCargaCabSal.Name = "lblCargaCabSal"
        Me.lblCargaCabSal.Size = New System.Drawing.Size(48, 18)
        Me.lblCargaCabSal.TabIndex = 40
        Me.lblCargaCabSal.Text = "Carga"
        '
        'txtDescrip_Carga_Cab_Sal
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescrip_Carga_Cab_Sal.Appearance = Appearance31
        Me.txtDescrip_Carga_Cab_Sal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescrip_Carga_Cab_Sal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtDescrip_Carga_Cab_Sal.Location = New System.Drawing.Point(13, 78)
        Me.txtDescrip_Carga_Cab_Sal.MaxLength = 40
        Me.txtDescrip_Carga_Cab_Sal.Multiline = True
        Me.txtDescrip_Carga_Cab_Sal.Name = "txtDescrip_Carga_Cab_Sal"
        Me.txtDescrip_Carga_Cab_Sal.Size = New System.Drawing.Size(238, 41)
        Me.txtDescrip_Carga_Cab_Sal.TabIndex = 3
        Me.txtDescrip_Carga_Cab_Sal.Tag = ""
        '
        'btnBuscarTipoCargaCabSal
        '
        Me.btnBuscarTipoCargaCabSal.Location = New System.Drawing.Point(230, 31)
        Me.btnBuscarTipoCargaCabSal.Name = "btnBuscarTipoCargaCabSal"
        Me.btnBuscarTipoCargaCabSal.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarTipoCargaCabSal.TabIndex = 2
        Me.btnBuscarTipoCargaCabSal.Text = "?"
        '
        'lblDesCargaCabSal
        '
        Appearance26.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblDesCargaCabSal.Appearance = Appearance26
        Me.lblDesCargaCabSal.Location = New System.Drawing.Point(13, 59)
        Me.lblDesCargaCabSal.Name = "lblDesCargaCabSal"
        Me.lblDesCargaCabSal.Size = New System.Drawing.Size(128, 19)
        Me.lblDesCargaCabSal.TabIndex = 41
        Me.lblDesCargaCabSal.Text = "Descripción de la Carga"
        '
        'grpCuerpo1
        '
        Me.grpCuerpo1.Controls.Add(Me.lblBuqueCancelado)
        Me.grpCuerpo1.Controls.Add(Me.txtMMSI)
        Me.grpCuerpo1.Controls.Add(Me.lblMMSI)
        Me.grpCuerpo1.Controls.Add(Me.chkAbrirPlantilla)
        Me.grpCuerpo1.Controls.Add(Me.chkGuardarPlantilla)
        Me.grpCuerpo1.Controls.Add(Me.lblClaveBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblViaje)
        Me.grpCuerpo1.Controls.Add(Me.txtViaje)
        Me.grpCuerpo1.Controls.Add(Me.txtTrb)
        Me.grpCuerpo1.Controls.Add(Me.txtEslora)
        Me.grpCuerpo1.Controls.Add(Me.txtManga)
        Me.grpCuerpo1.Controls.Add(Me.txtTrn)
        Me.grpCuerpo1.Controls.Add(Me.txtLetraDeLlamada)
        Me.grpCuerpo1.Controls.Add(Me.txtBandera)
        Me.grpCuerpo1.Controls.Add(Me.txtIdBuque)
        Me.grpCuerpo1.Controls.Add(Me.txtCalado)
        Me.grpCuerpo1.Controls.Add(Me.txtNombre_Buque)
        Me.grpCuerpo1.Controls.Add(Me.lblTRNBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblMangaBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblCaladoBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblEsloraBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblTRBBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblBanderaBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblLetraBuque)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarBuque)
        Me.grpCuerpo1.Controls.Add(Me.lblNombreBuque)
        Me.grpCuerpo1.Location = New System.Drawing.Point(6, 117)
        Me.grpCuerpo1.Name = "grpCuerpo1"
        Me.grpCuerpo1.Size = New System.Drawing.Size(508, 153)
        Me.grpCuerpo1.TabIndex = 2
        Me.grpCuerpo1.Text = "Datos Generales"
        Me.grpCuerpo1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Standard
        '
        'lblBuqueCancelado
        '
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ForeColor = System.Drawing.Color.Brown
        Me.lblBuqueCancelado.Appearance = Appearance15
        Me.lblBuqueCancelado.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuqueCancelado.Location = New System.Drawing.Point(41, 104)
        Me.lblBuqueCancelado.Name = "lblBuqueCancelado"
        Me.lblBuqueCancelado.Size = New System.Drawing.Size(430, 27)
        Me.lblBuqueCancelado.TabIndex = 21
        Me.lblBuqueCancelado.Text = "! EL BUQUE SE ENCUENTRA CANCELADO !"
        Me.lblBuqueCancelado.Visible = False
        '
        'txtMMSI
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtMMSI.Appearance = Appearance18
        Me.txtMMSI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMMSI.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtMMSI.Location = New System.Drawing.Point(312, 57)
        Me.txtMMSI.MaxLength = 9
        Me.txtMMSI.Name = "txtMMSI"
        Me.txtMMSI.Size = New System.Drawing.Size(100, 21)
        Me.txtMMSI.TabIndex = 9
        Me.txtMMSI.Tag = ""
        Me.txtMMSI.Text = ""
        '
        'lblMMSI
        '
        Appearance39.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblMMSI.Appearance = Appearance39
        Me.lblMMSI.Location = New System.Drawing.Point(238, 59)
        Me.lblMMSI.Name = "lblMMSI"
        Me.lblMMSI.Size = New System.Drawing.Size(73, 12)
        Me.lblMMSI.TabIndex = 20
        Me.lblMMSI.Text = "MMSI Buque"
        '
        'chkAbrirPlantilla
        '
        Me.chkAbrirPlantilla.AutoSize = True
        Me.chkAbrirPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.chkAbrirPlantilla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAbrirPlantilla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAbrirPlantilla.Location = New System.Drawing.Point(10, 13)
        Me.chkAbrirPlantilla.Name = "chkAbrirPlantilla"
        Me.chkAbrirPlantilla.Size = New System.Drawing.Size(158, 18)
        Me.chkAbrirPlantilla.TabIndex = 0
        Me.chkAbrirPlantilla.Text = "¿Deseas ocupar la Plantilla?"
        Me.chkAbrirPlantilla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        UltraToolTipInfo1.ToolTipText = "Si marca esta opción, se cargara el documento que previamente guardo como Documen" & _
            "to Base o Documento Plantilla"
        Me.tooTipGeneral.SetUltraToolTip(Me.chkAbrirPlantilla, UltraToolTipInfo1)
        Me.chkAbrirPlantilla.UseVisualStyleBackColor = False
        '
        'chkGuardarPlantilla
        '
        Me.chkGuardarPlantilla.AutoSize = True
        Me.chkGuardarPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.chkGuardarPlantilla.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGuardarPlantilla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkGuardarPlantilla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkGuardarPlantilla.Location = New System.Drawing.Point(309, 13)
        Me.chkGuardarPlantilla.Name = "chkGuardarPlantilla"
        Me.chkGuardarPlantilla.Size = New System.Drawing.Size(188, 18)
        Me.chkGuardarPlantilla.TabIndex = 7
    End Sub

End Class
