Partial Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim _UltraToolTipInfo22 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si marca esta opción, este Aviso de Arribo se creará como Plantilla de Docu" & _
                "mento y cuando lo desee puede crear Aviso de Arribo a partir de este Documento " & _
                "Plantilla", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _UltraToolTipInfo23 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Medidas en Metros", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance59a As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _UltraToolTipInfo24 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Medidas en Metros", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _UltraToolTipInfo25 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Calado en Pies", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.chkGuardarPlantilla.Text = "¿Deseas guardarlo como Plantilla?"
        Me.chkGuardarPlantilla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        _UltraToolTipInfo22.ToolTipText = "Si marca esta opción, este Aviso de Arribo se creará como Plantilla de Documento" & _
            " y cuando lo desee puede crear Aviso de Arribo a partir de este Documento Plantil" & _
            "la"
        Me.tooTipGeneral.SetUltraToolTip(Me.chkGuardarPlantilla, _UltraToolTipInfo22)
        Me.chkGuardarPlantilla.UseVisualStyleBackColor = False
        Appearance26.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblClaveBuque.Appearance = Appearance26
        Me.lblClaveBuque.Location = New System.Drawing.Point(16, 38)
        Me.lblClaveBuque.Name = "lblClaveBuque"
        Me.lblClaveBuque.Size = New System.Drawing.Size(86, 15)
        Me.lblClaveBuque.TabIndex = 18
        Me.lblClaveBuque.Text = "Clave Buque"
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblViaje.Appearance = Appearance27
        Me.lblViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViaje.Location = New System.Drawing.Point(452, 59)
        Me.lblViaje.Name = "lblViaje"
        Me.lblViaje.Size = New System.Drawing.Size(42, 15)
        Me.lblViaje.TabIndex = 17
        Me.lblViaje.Text = "Viaje"
        Me.lblViaje.Visible = False
        Appearance59.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtViaje.Appearance = Appearance59
        Me.txtViaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtViaje.Location = New System.Drawing.Point(443, 81)
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.Size = New System.Drawing.Size(58, 21)
        Me.txtViaje.TabIndex = 13
        Me.txtViaje.Tag = ""
        Me.txtViaje.Visible = False
        Appearance61.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTrb.Appearance = Appearance61
        Me.txtTrb.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTrb.Location = New System.Drawing.Point(108, 81)
        Me.txtTrb.MaskInput = "{double:5.2}"
        Me.txtTrb.Name = "txtTrb"
        Me.txtTrb.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTrb.Size = New System.Drawing.Size(100, 21)
        Me.txtTrb.TabIndex = 4
        Me.txtTrb.Tag = "REQUERIDO"
        Appearance62.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtEslora.Appearance = Appearance62
        Me.txtEslora.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEslora.Location = New System.Drawing.Point(312, 81)
        Me.txtEslora.MaskInput = "nnnn"
        Me.txtEslora.MaxValue = 9999
        Me.txtEslora.Name = "txtEslora"
        Me.txtEslora.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtEslora.Size = New System.Drawing.Size(100, 21)
        Me.txtEslora.TabIndex = 10
        Me.txtEslora.Tag = "REQUERIDO"
        _UltraToolTipInfo23.ToolTipText = "Medidas en Metros"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtEslora, _UltraToolTipInfo23)
        Appearance59a.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtManga.Appearance = Appearance59a
        Me.txtManga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtManga.Location = New System.Drawing.Point(108, 128)
        Me.txtManga.MaskInput = "{double:5.2}"
        Me.txtManga.Name = "txtManga"
        Me.txtManga.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtManga.Size = New System.Drawing.Size(100, 21)
        Me.txtManga.TabIndex = 6
        Me.txtManga.Tag = "REQUERIDO"
        _UltraToolTipInfo24.ToolTipText = "Medidas en Metros"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtManga, _UltraToolTipInfo24)
        Appearance60.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTrn.Appearance = Appearance60
        Me.txtTrn.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTrn.Location = New System.Drawing.Point(312, 128)
        Me.txtTrn.MaskInput = "{double:5.2}"
        Me.txtTrn.Name = "txtTrn"
        Me.txtTrn.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTrn.Size = New System.Drawing.Size(100, 21)
        Me.txtTrn.TabIndex = 12
        Me.txtTrn.Tag = "REQUERIDO"
        Appearance63.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtLetraDeLlamada.Appearance = Appearance63
        Me.txtLetraDeLlamada.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLetraDeLlamada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtLetraDeLlamada.Location = New System.Drawing.Point(108, 104)
        Me.txtLetraDeLlamada.MaxLength = 10
        Me.txtLetraDeLlamada.Name = "txtLetraDeLlamada"
        Me.txtLetraDeLlamada.Size = New System.Drawing.Size(100, 21)
        Me.txtLetraDeLlamada.TabIndex = 5
        Me.txtLetraDeLlamada.Tag = "REQUERIDO"
        Appearance33.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtBandera.Appearance = Appearance33
        Me.txtBandera.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBandera.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBandera.Location = New System.Drawing.Point(108, 57)
        Me.txtBandera.Name = "txtBandera"
        Me.txtBandera.Size = New System.Drawing.Size(100, 21)
        Me.txtBandera.TabIndex = 3
        Me.txtBandera.Tag = "REQUERIDO"
        Appearance34.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIdBuque.Appearance = Appearance34
        Me.txtIdBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdBuque.Location = New System.Drawing.Point(108, 33)
        Me.txtIdBuque.Name = "txtIdBuque"
        Me.txtIdBuque.Size = New System.Drawing.Size(100, 21)
        Me.txtIdBuque.TabIndex = 1
        Me.txtIdBuque.Tag = ""
        Appearance35.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtCalado.Appearance = Appearance35
        Me.txtCalado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCalado.Location = New System.Drawing.Point(312, 104)
        Me.txtCalado.MaskInput = "nnn"
        Me.txtCalado.MaxValue = 999
        Me.txtCalado.Name = "txtCalado"
        Me.txtCalado.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCalado.Size = New System.Drawing.Size(100, 21)
        Me.txtCalado.TabIndex = 11
        Me.txtCalado.Tag = "REQUERIDO"
        _UltraToolTipInfo25.ToolTipText = "Calado en Pies"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtCalado, _UltraToolTipInfo25)
        Appearance36.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNombre_Buque.Appearance = Appearance36
        Me.txtNombre_Buque.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre_Buque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombre_Buque.Location = New System.Drawing.Point(312, 33)
        Me.txtNombre_Buque.Name = "txtNombre_Buque"
        Me.txtNombre_Buque.Size = New System.Drawing.Size(189, 21)
        Me.txtNombre_Buque.TabIndex = 8
        Me.txtNombre_Buque.Tag = "REQUERIDO"
        Me.txtNombre_Buque.Text = "ULTRATEXTEDITOR1"
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblTRNBuque.Appearance = Appearance37
        Me.lblTRNBuque.Location = New System.Drawing.Point(255, 133)
        Me.lblTRNBuque.Name = "lblTRNBuque"
        Me.lblTRNBuque.Size = New System.Drawing.Size(59, 15)
        Me.lblTRNBuque.TabIndex = 15
        Me.lblTRNBuque.Text = "TRN (Tm)"
        Appearance38.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblMangaBuque.Appearance = Appearance38
        Me.lblMangaBuque.Location = New System.Drawing.Point(16, 133)
        Me.lblMangaBuque.Name = "lblMangaBuque"
        Me.lblMangaBuque.Size = New System.Drawing.Size(86, 14)
        Me.lblMangaBuque.TabIndex = 13
        Me.lblMangaBuque.Text = "Manga"
        Appearance39.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCaladoBuque.Appearance = Appearance39
        Me.lblCaladoBuque.Location = New System.Drawing.Point(255, 108)
        Me.lblCaladoBuque.Name = "lblCaladoBuque"
        Me.lblCaladoBuque.Size = New System.Drawing.Size(60, 15)
        Me.lblCaladoBuque.TabIndex = 11
        Me.lblCaladoBuque.Text = "Calado (ft)"
        Appearance40.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblEsloraBuque.Appearance = Appearance40
        Me.lblEsloraBuque.Location = New System.Drawing.Point(255, 83)
        Me.lblEsloraBuque.Name = "lblEsloraBuque"
        Me.lblEsloraBuque.Size = New System.Drawing.Size(50, 15)
        Me.lblEsloraBuque.TabIndex = 9
        Me.lblEsloraBuque.Text = "Eslora"
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblTRBBuque.Appearance = Appearance41
        Me.lblTRBBuque.Location = New System.Drawing.Point(16, 83)
        Me.lblTRBBuque.Name = "lblTRBBuque"
        Me.lblTRBBuque.Size = New System.Drawing.Size(86, 15)
        Me.lblTRBBuque.TabIndex = 7
        Me.lblTRBBuque.Text = "TRB (Tm)"
        Appearance42.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblBanderaBuque.Appearance = Appearance42
        Me.lblBanderaBuque.Location = New System.Drawing.Point(16, 59)
        Me.lblBanderaBuque.Name = "lblBanderaBuque"
        Me.lblBanderaBuque.Size = New System.Drawing.Size(86, 12)
        Me.lblBanderaBuque.TabIndex = 5
        Me.lblBanderaBuque.Text = "Bandera"
        Appearance43.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblLetraBuque.Appearance = Appearance43
        Me.lblLetraBuque.Location = New System.Drawing.Point(16, 108)
        Me.lblLetraBuque.Name = "lblLetraBuque"
        Me.lblLetraBuque.Size = New System.Drawing.Size(97, 17)
        Me.lblLetraBuque.TabIndex = 3
        Me.lblLetraBuque.Text = "Letra de Llamada"
        Me.btnBuscarBuque.Location = New System.Drawing.Point(210, 32)
        Me.btnBuscarBuque.Name = "btnBuscarBuque"
        Me.btnBuscarBuque.Size = New System.Drawing.Size(33, 25)
        Me.btnBuscarBuque.TabIndex = 2
        Me.btnBuscarBuque.Text = "?"
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblNombreBuque.Appearance = Appearance25
        Me.lblNombreBuque.Location = New System.Drawing.Point(255, 33)
        Me.lblNombreBuque.Name = "lblNombreBuque"
        Me.lblNombreBuque.Size = New System.Drawing.Size(56, 15)
        Me.lblNombreBuque.TabIndex = 0
        Me.lblNombreBuque.Text = "Nombre"
        Me.grpCuerpo3.Controls.Add(Me.btnBuscarCliente)
        Me.grpCuerpo3.Controls.Add(Me.dtpFechaEstimadaPartida)
        Me.grpCuerpo3.Controls.Add(Me.dtpFechaEstimadaArribo)
        Me.grpCuerpo3.Controls.Add(Me.txtIdPuerto_Destino)
        Me.grpCuerpo3.Controls.Add(Me.txtIdPuerto_Origen)
        Me.grpCuerpo3.Controls.Add(Me.txtIdPais_Destino)
        Me.grpCuerpo3.Controls.Add(Me.txtIdPais_Origen)
        Me.grpCuerpo3.Controls.Add(Me.txtFacturar_A)
        Me.grpCuerpo3.Controls.Add(Me.lblFacturar)
        Me.grpCuerpo3.Controls.Add(Me.btnBuscarPuertoDestino)
        Me.grpCuerpo3.Controls.Add(Me.lblPuertoDestino)
        Me.grpCuerpo3.Controls.Add(Me.txtPuerto_Destino)
        Me.grpCuerpo3.Controls.Add(Me.btnBuscarPaisDestino)
        Me.grpCuerpo3.Controls.Add(Me.txtPais_Destino)
        Me.grpCuerpo3.Controls.Add(Me.lblPaisDestino)
        Me.grpCuerpo3.Controls.Add(Me.lblDatoPPDestino)
        Me.grpCuerpo3.Controls.Add(Me.btnBuscarPuertoOrigen)
        Me.grpCuerpo3.Controls.Add(Me.lblPuertoOrigen)
        Me.grpCuerpo3.Controls.Add(Me.txtPuerto_Origen)
        Me.grpCuerpo3.Controls.Add(Me.btnBuscarPaisOrigen)
        Me.grpCuerpo3.Controls.Add(Me.txtPais_Origen)
        Me.grpCuerpo3.Controls.Add(Me.lblDatoPPOrigen)
        Me.grpCuerpo3.Controls.Add(Me.lblPaisOrigen)
        Me.grpCuerpo3.Controls.Add(Me.lblFechaEstimadaPartida)
        Me.grpCuerpo3.Controls.Add(Me.lblFechaEstimadaArribo)
        Me.grpCuerpo3.Location = New System.Drawing.Point(6, 415)
        Me.grpCuerpo3.Name = "grpCuerpo3"
        Me.grpCuerpo3.Size = New System.Drawing.Size(508, 125)
        Me.grpCuerpo3.TabIndex = 4
        Me.grpCuerpo3.Text = "Datos de Arribo"
        Me.grpCuerpo3.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        Me.btnBuscarCliente.Location = New System.Drawing.Point(475, 97)
        Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.btnBuscarCliente.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarCliente.TabIndex = 11
        Me.btnBuscarCliente.Text = "?"
        Appearance7.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFechaEstimadaPartida.Appearance = Appearance7
        Me.dtpFechaEstimadaPartida.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaEstimadaPartida.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaEstimadaPartida.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaEstimadaPartida.FormatString = ""
        Me.dtpFechaEstimadaPartida.Location = New System.Drawing.Point(360, 19)
        Me.dtpFechaEstimadaPartida.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaEstimadaPartida.Name = "dtpFechaEstimadaPartida"
        Me.dtpFechaEstimadaPartida.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaEstimadaPartida.TabIndex = 1
        Me.dtpFechaEstimadaPartida.Tag = "REQUERIDO"
        Me.dtpFechaEstimadaPartida.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        Appearance8.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFechaEstimadaArribo.Appearance = Appearance8
        Me.dtpFechaEstimadaArribo.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaEstimadaArribo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaEstimadaArribo.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaEstimadaArribo.FormatString = ""
        Me.dtpFechaEstimadaArribo.Location = New System.Drawing.Point(124, 19)
        Me.dtpFechaEstimadaArribo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaEstimadaArribo.Name = "dtpFechaEstimadaArribo"
        Me.dtpFechaEstimadaArribo.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaEstimadaArribo.TabIndex = 0
        Me.dtpFechaEstimadaArribo.Tag = "REQUERIDO"
        Me.dtpFechaEstimadaArribo.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        Appearance9.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIdPuerto_Destino.Appearance = Appearance9
        Me.txtIdPuerto_Destino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdPuerto_Destino.Location = New System.Drawing.Point(276, 71)
        Me.txtIdPuerto_Destino.Name = "txtIdPuerto_Destino"
        Me.txtIdPuerto_Destino.Size = New System.Drawing.Size(27, 21)
        Me.txtIdPuerto_Destino.TabIndex = 9
        Me.txtIdPuerto_Destino.Tag = "REQUERIDO"
        Me.txtIdPuerto_Destino.Visible = False
        Appearance10.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIdPuerto_Origen.Appearance = Appearance10
        Me.txtIdPuerto_Origen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdPuerto_Origen.Location = New System.Drawing.Point(276, 46)
        Me.txtIdPuerto_Origen.Name = "txtIdPuerto_Origen"
        Me.txtIdPuerto_Origen.Size = New System.Drawing.Size(27, 21)
        Me.txtIdPuerto_Origen.TabIndex = 5
        Me.txtIdPuerto_Origen.Tag = "REQUERIDO"
        Me.txtIdPuerto_Origen.Visible = False
        Appearance11.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIdPais_Destino.Appearance = Appearance11
        Me.txtIdPais_Destino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdPais_Destino.Location = New System.Drawing.Point(124, 71)
        Me.txtIdPais_Destino.Name = "txtIdPais_Destino"
        Me.txtIdPais_Destino.Size = New System.Drawing.Size(27, 21)
        Me.txtIdPais_Destino.TabIndex = 7
        Me.txtIdPais_Destino.Tag = "REQUERIDO"
        Me.txtIdPais_Destino.Visible = False
        Appearance12.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIdPais_Origen.Appearance = Appearance12
        Me.txtIdPais_Origen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdPais_Origen.Location = New System.Drawing.Point(124, 46)
        Me.txtIdPais_Origen.Name = "txtIdPais_Origen"
        Me.txtIdPais_Origen.Size = New System.Drawing.Size(27, 21)
        Me.txtIdPais_Origen.TabIndex = 2
        Me.txtIdPais_Origen.Tag = "REQUERIDO"
        Me.txtIdPais_Origen.Visible = False
        Appearance13.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtFacturar_A.Appearance = Appearance13
        Me.txtFacturar_A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFacturar_A.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFacturar_A.Location = New System.Drawing.Point(69, 97)
        Me.txtFacturar_A.MaxLength = 80
        Me.txtFacturar_A.Multiline = True
        Me.txtFacturar_A.Name = "txtFacturar_A"
        Me.txtFacturar_A.Size = New System.Drawing.Size(403, 23)
        Me.txtFacturar_A.TabIndex = 10
        Me.txtFacturar_A.Tag = ""
        Me.txtFacturar_A.Text = "ULTRATEXTEDITOR17"
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFacturar.Appearance = Appearance14
        Me.lblFacturar.AutoSize = True
        Me.lblFacturar.Location = New System.Drawing.Point(7, 101)
        Me.lblFacturar.Name = "lblFacturar"
        Me.lblFacturar.Size = New System.Drawing.Size(56, 14)
        Me.lblFacturar.TabIndex = 28
        Me.lblFacturar.Text = "Facturar a"
        Me.btnBuscarPuertoDestino.Location = New System.Drawing.Point(381, 70)
        Me.btnBuscarPuertoDestino.Name = "btnBuscarPuertoDestino"
        Me.btnBuscarPuertoDestino.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarPuertoDestino.TabIndex = 10
        Me.btnBuscarPuertoDestino.Text = "?"
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblPuertoDestino.Appearance = Appearance16
        Me.lblPuertoDestino.AutoSize = True
        Me.lblPuertoDestino.Location = New System.Drawing.Point(238, 75)
        Me.lblPuertoDestino.Name = "lblPuertoDestino"
        Me.lblPuertoDestino.Size = New System.Drawing.Size(38, 14)
        Me.lblPuertoDestino.TabIndex = 26
        Me.lblPuertoDestino.Text = "Puerto"
        Appearance17.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtPuerto_Destino.Appearance = Appearance17
        Me.txtPuerto_Destino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPuerto_Destino.Location = New System.Drawing.Point(276, 71)
        Me.txtPuerto_Destino.Name = "txtPuerto_Destino"
        Me.txtPuerto_Destino.Size = New System.Drawing.Size(100, 21)
        Me.txtPuerto_Destino.TabIndex = 8
        Me.txtPuerto_Destino.Tag = "REQUERIDO"
        Me.btnBuscarPaisDestino.Location = New System.Drawing.Point(214, 71)
        Me.btnBuscarPaisDestino.Name = "btnBuscarPaisDestino"
        Me.btnBuscarPaisDestino.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarPaisDestino.TabIndex = 8
        Me.btnBuscarPaisDestino.Text = "?"
        Appearance18.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtPais_Destino.Appearance = Appearance18
        Me.txtPais_Destino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPais_Destino.Location = New System.Drawing.Point(124, 71)
        Me.txtPais_Destino.Name = "txtPais_Destino"
        Me.txtPais_Destino.Size = New System.Drawing.Size(88, 21)
        Me.txtPais_Destino.TabIndex = 6
        Me.txtPais_Destino.Tag = "REQUERIDO"
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblPaisDestino.Appearance = Appearance19
        Me.lblPaisDestino.AutoSize = True
        Me.lblPaisDestino.Location = New System.Drawing.Point(94, 75)
        Me.lblPaisDestino.Name = "lblPaisDestino"
        Me.lblPaisDestino.Size = New System.Drawing.Size(26, 14)
        Me.lblPaisDestino.TabIndex = 22
        Me.lblPaisDestino.Text = "Pais"
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblDatoPPDestino.Appearance = Appearance20
        Me.lblDatoPPDestino.AutoSize = True
        Me.lblDatoPPDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatoPPDestino.Location = New System.Drawing.Point(6, 75)
        Me.lblDatoPPDestino.Name = "lblDatoPPDestino"
        Me.lblDatoPPDestino.Size = New System.Drawing.Size(78, 14)
        Me.lblDatoPPDestino.TabIndex = 21
        Me.lblDatoPPDestino.Text = "Datos Destino"
        Me.btnBuscarPuertoOrigen.Location = New System.Drawing.Point(381, 45)
        Me.btnBuscarPuertoOrigen.Name = "btnBuscarPuertoOrigen"
        Me.btnBuscarPuertoOrigen.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarPuertoOrigen.TabIndex = 6
        Me.btnBuscarPuertoOrigen.Text = "?"
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblPuertoOrigen.Appearance = Appearance21
        Me.lblPuertoOrigen.AutoSize = True
        Me.lblPuertoOrigen.Location = New System.Drawing.Point(238, 50)
        Me.lblPuertoOrigen.Name = "lblPuertoOrigen"
        Me.lblPuertoOrigen.Size = New System.Drawing.Size(38, 14)
        Me.lblPuertoOrigen.TabIndex = 19
        Me.lblPuertoOrigen.Text = "Puerto"
        Appearance22.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtPuerto_Origen.Appearance = Appearance22
        Me.txtPuerto_Origen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPuerto_Origen.Location = New System.Drawing.Point(276, 46)
        Me.txtPuerto_Origen.Name = "txtPuerto_Origen"
        Me.txtPuerto_Origen.Size = New System.Drawing.Size(100, 21)
        Me.txtPuerto_Origen.TabIndex = 4
        Me.txtPuerto_Origen.Tag = "REQUERIDO"
        Me.btnBuscarPaisOrigen.Location = New System.Drawing.Point(214, 46)
        Me.btnBuscarPaisOrigen.Name = "btnBuscarPaisOrigen"
        Me.btnBuscarPaisOrigen.Size = New System.Drawing.Size(23, 23)
        Me.btnBuscarPaisOrigen.TabIndex = 4
        Me.btnBuscarPaisOrigen.Text = "?"
        Appearance23.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtPais_Origen.Appearance = Appearance23
        Me.txtPais_Origen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPais_Origen.Location = New System.Drawing.Point(124, 46)
        Me.txtPais_Origen.Name = "txtPais_Origen"
        Me.txtPais_Origen.Size = New System.Drawing.Size(88, 21)
        Me.txtPais_Origen.TabIndex = 3
        Me.txtPais_Origen.Tag = "REQUERIDO"
        Appearance29.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblDatoPPOrigen.Appearance = Appearance29
        Me.lblDatoPPOrigen.AutoSize = True
        Me.lblDatoPPOrigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatoPPOrigen.Location = New System.Drawing.Point(6, 49)
        Me.lblDatoPPOrigen.Name = "lblDatoPPOrigen"
        Me.lblDatoPPOrigen.Size = New System.Drawing.Size(73, 14)
        Me.lblDatoPPOrigen.TabIndex = 5
        Me.lblDatoPPOrigen.Text = "Datos Origen"
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblPaisOrigen.Appearance = Appearance30
        Me.lblPaisOrigen.AutoSize = True
        Me.lblPaisOrigen.Location = New System.Drawing.Point(94, 50)
        Me.lblPaisOrigen.Name = "lblPaisOrigen"
        Me.lblPaisOrigen.Size = New System.Drawing.Size(26, 14)
        Me.lblPaisOrigen.TabIndex = 4
        Me.lblPaisOrigen.Text = "Pais"
        Appearance31.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaEstimadaPartida.Appearance = Appearance31
        Me.lblFechaEstimadaPartida.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFechaEstimadaPartida.Location = New System.Drawing.Point(276, 19)
        Me.lblFechaEstimadaPartida.Name = "lblFechaEstimadaPartida"
        Me.lblFechaEstimadaPartida.Size = New System.Drawing.Size(46, 19)
        Me.lblFechaEstimadaPartida.TabIndex = 2
        Me.lblFechaEstimadaPartida.Text = "ETF"
        Appearance32.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechaEstimadaArribo.Appearance = Appearance32
        Me.lblFechaEstimadaArribo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFechaEstimadaArribo.Location = New System.Drawing.Point(6, 19)
        Me.lblFechaEstimadaArribo.Name = "lblFechaEstimadaArribo"
        Me.lblFechaEstimadaArribo.Size = New System.Drawing.Size(46, 19)
        Me.lblFechaEstimadaArribo.TabIndex = 0
        Me.lblFechaEstimadaArribo.Text = "ETA"
        Me.grpCuerpo2.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.grpCuerpo2.Controls.Add(Me.tabPageOperaciones)
        Me.grpCuerpo2.Controls.Add(Me.tabPageManiobristas)
        Me.grpCuerpo2.Controls.Add(Me.tabPageAnexos)
        Me.grpCuerpo2.Controls.Add(Me.tabPageNavieras)
        Me.grpCuerpo2.Controls.Add(Me.tabPageRemolquePilotoObs)
        Me.grpCuerpo2.Controls.Add(Me.tabPageMotivoCancelacion)
        Me.grpCuerpo2.Location = New System.Drawing.Point(6, 271)
        Me.grpCuerpo2.Name = "grpCuerpo2"
        Me.grpCuerpo2.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.grpCuerpo2.Size = New System.Drawing.Size(508, 142)
        Me.grpCuerpo2.TabIndex = 3
        UltraTab1.TabPage = Me.tabPageOperaciones
        UltraTab1.Text = "Datos de la Operación"
        UltraTab2.TabPage = Me.tabPageManiobristas
        UltraTab2.Text = "Maniobristas"
        UltraTab3.TabPage = Me.tabPageNavieras
        UltraTab3.Text = "Navieras/Consignatarias"
        UltraTab4.TabPage = Me.tabPageAnexos
        UltraTab4.Text = "Archivos Anexos"
        UltraTab5.TabPage = Me.tabPageRemolquePilotoObs
        UltraTab5.Text = "Pilotos Y Obs"
        UltraTab6.TabPage = Me.tabPageMotivoCancelacion
        UltraTab6.Text = "Motivo Cancelación"
        UltraTab6.Visible = False
        Me.grpCuerpo2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.grpCuerpo2.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(506, 119)
        Me.grpBarraDeBotones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Rectangular3D
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCancelar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRectificar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDesHacer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCopiarDocumento)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIzq)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIncidencias)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
    End Sub

End Class
