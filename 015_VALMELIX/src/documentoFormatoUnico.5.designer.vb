Partial Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOSOLICITUD_ACCESO", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance50.BackColor = System.Drawing.SystemColors.Control
        Appearance50.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance50.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance50.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.GroupByRowAppearance = Appearance50
        Appearance213.TextHAlignAsString = "Left"
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.HeaderAppearance = Appearance213
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance214.BackColor = System.Drawing.SystemColors.Window
        Appearance214.BorderColor = System.Drawing.Color.Silver
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.RowAppearance = Appearance214
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance215.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance215
        Me.cmbTipo_De_Empresa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTipo_De_Empresa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTipo_De_Empresa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbTipo_De_Empresa.DisplayMember = "NOMBRE"
        Me.cmbTipo_De_Empresa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipo_De_Empresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipo_De_Empresa.Location = New System.Drawing.Point(240, 29)
        Me.cmbTipo_De_Empresa.Name = "cmbTipo_De_Empresa"
        Me.cmbTipo_De_Empresa.Size = New System.Drawing.Size(121, 22)
        Me.cmbTipo_De_Empresa.TabIndex = 2
        Me.cmbTipo_De_Empresa.Tag = "REQUERIDO"
        Me.cmbTipo_De_Empresa.ValueMember = "NID"
        '
        'TIPOEMPRESAACCESOBindingSource
        '
        Me.TIPOEMPRESAACCESOBindingSource.DataMember = "TIPOEMPRESA_ACCESO"
        Me.TIPOEMPRESAACCESOBindingSource.DataSource = Me.Catalogos
        '
        'txtRazon_Social_Solicitante
        '
        Appearance217.BackColorDisabled = System.Drawing.Color.Beige
        Appearance217.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtRazon_Social_Solicitante.Appearance = Appearance217
        Me.txtRazon_Social_Solicitante.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRazon_Social_Solicitante.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRazon_Social_Solicitante.Location = New System.Drawing.Point(441, 29)
        Me.txtRazon_Social_Solicitante.Name = "txtRazon_Social_Solicitante"
        Me.txtRazon_Social_Solicitante.Size = New System.Drawing.Size(362, 21)
        Me.txtRazon_Social_Solicitante.TabIndex = 3
        Me.txtRazon_Social_Solicitante.Tag = "REQUERIDO"
        Me.txtRazon_Social_Solicitante.Text = "RAZONSOCIAL"
        '
        'lblRazonSocial
        '
        Appearance223.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance223.BackColorDisabled = System.Drawing.Color.Black
        Me.lblRazonSocial.Appearance = Appearance223
        Me.lblRazonSocial.Location = New System.Drawing.Point(371, 33)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(76, 15)
        Me.lblRazonSocial.TabIndex = 123
        Me.lblRazonSocial.Text = "Razon Social:"
        '
        'optTipo_De_Tramite
        '
        Me.optTipo_De_Tramite.BackColor = System.Drawing.Color.Transparent
        Me.optTipo_De_Tramite.BorderStyle = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.optTipo_De_Tramite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.optTipo_De_Tramite.Location = New System.Drawing.Point(9, 53)
        Me.optTipo_De_Tramite.Name = "optTipo_De_Tramite"
        Me.optTipo_De_Tramite.Size = New System.Drawing.Size(121, 68)
        Me.optTipo_De_Tramite.TabIndex = 1
        Me.optTipo_De_Tramite.Tag = "REQUERIDO"
        '
        'grpCuerpoInfo1
        '
        Me.grpCuerpoInfo1.Controls.Add(Me.cmbAreaQueVisita)
        Me.grpCuerpoInfo1.Controls.Add(Me.lblArea)
        Me.grpCuerpoInfo1.Controls.Add(Me.txtNombreAreaEspecifica)
        Me.grpCuerpoInfo1.Controls.Add(Me.lblFinVigencia)
        Me.grpCuerpoInfo1.Controls.Add(Me.lblInicioVigencia)
        Me.grpCuerpoInfo1.Controls.Add(Me.dtpFechaFinVigencia)
        Me.grpCuerpoInfo1.Controls.Add(Me.dtpFechaInicioVigencia)
        Me.grpCuerpoInfo1.Controls.Add(Me.lblVigenciaDelPermiso)
        Me.grpCuerpoInfo1.Controls.Add(Me.lblMotivoActividad)
        Me.grpCuerpoInfo1.Controls.Add(Me.txtMotivoActividad)
        Me.grpCuerpoInfo1.Controls.Add(Me.txtEmpresaProveedora)
        Me.grpCuerpoInfo1.Controls.Add(Me.lblEmpresaProveedora)
        Me.grpCuerpoInfo1.Location = New System.Drawing.Point(136, 52)
        Me.grpCuerpoInfo1.Name = "grpCuerpoInfo1"
        Me.grpCuerpoInfo1.Size = New System.Drawing.Size(740, 80)
        Me.grpCuerpoInfo1.TabIndex = 5
        Me.grpCuerpoInfo1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'lblFinVigencia
        '
        Appearance225.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance225.BackColorDisabled = System.Drawing.Color.Black
        Me.lblFinVigencia.Appearance = Appearance225
        Me.lblFinVigencia.Location = New System.Drawing.Point(552, 53)
        Me.lblFinVigencia.Name = "lblFinVigencia"
        Me.lblFinVigencia.Size = New System.Drawing.Size(32, 15)
        Me.lblFinVigencia.TabIndex = 135
        Me.lblFinVigencia.Text = "Fin"
        '
        'lblInicioVigencia
        '
        Appearance229.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance229.BackColorDisabled = System.Drawing.Color.Black
        Me.lblInicioVigencia.Appearance = Appearance229
        Me.lblInicioVigencia.Location = New System.Drawing.Point(552, 32)
        Me.lblInicioVigencia.Name = "lblInicioVigencia"
        Me.lblInicioVigencia.Size = New System.Drawing.Size(32, 15)
        Me.lblInicioVigencia.TabIndex = 134
        Me.lblInicioVigencia.Text = "Inicio"
        '
        'lblVigenciaDelPermiso
        '
        Appearance231.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance231.BackColorDisabled = System.Drawing.Color.Black
        Me.lblVigenciaDelPermiso.Appearance = Appearance231
        Me.lblVigenciaDelPermiso.Location = New System.Drawing.Point(586, 7)
        Me.lblVigenciaDelPermiso.Name = "lblVigenciaDelPermiso"
        Me.lblVigenciaDelPermiso.Size = New System.Drawing.Size(136, 19)
        Me.lblVigenciaDelPermiso.TabIndex = 131
        Me.lblVigenciaDelPermiso.Text = "Vigencia del Permiso"
        '
        'cmbTipo_De_Solicitud
        '
        Appearance232.BackColorDisabled = System.Drawing.Color.Beige
        Appearance232.ForeColor = System.Drawing.Color.Black
        Appearance232.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.cmbTipo_De_Solicitud.Appearance = Appearance232
        Me.cmbTipo_De_Solicitud.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTipo_De_Solicitud.DataSource = Me.TIPOSOLICITUDACCESOBindingSource
        Appearance288.BackColor = System.Drawing.SystemColors.Window
        Appearance288.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbTipo_De_Solicitud.DisplayLayout.Appearance = Appearance288
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.Caption = "Tipo de Servicio"
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Width = 160
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 160
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.cmbTipo_De_Solicitud.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmbTipo_De_Solicitud.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbTipo_De_Solicitud.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance289.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance289.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance289.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance289.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipo_De_Solicitud.DisplayLayout.GroupByBox.Appearance = Appearance289
        Appearance290.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipo_De_Solicitud.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance290
        Me.cmbTipo_De_Solicitud.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance291.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance291.BackColor2 = System.Drawing.SystemColors.Control
        Appearance291.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance291.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipo_De_Solicitud.DisplayLayout.GroupByBox.PromptAppearance = Appearance291
        Me.cmbTipo_De_Solicitud.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbTipo_De_Solicitud.DisplayLayout.MaxRowScrollRegions = 1
        Appearance293.BackColor = System.Drawing.SystemColors.Window
        Appearance293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.ActiveCellAppearance = Appearance293
        Appearance294.BackColor = System.Drawing.SystemColors.Highlight
        Appearance294.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.ActiveRowAppearance = Appearance294
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance295.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.CardAreaAppearance = Appearance295
        Appearance296.BorderColor = System.Drawing.Color.Silver
        Appearance296.TextTrimming = Infragistics.Win.TextTrimming.Word
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.CellAppearance = Appearance296
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.CellPadding = 0
        Appearance297.BackColor = System.Drawing.SystemColors.Control
        Appearance297.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance297.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance297.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance297.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.GroupByRowAppearance = Appearance297
        Appearance298.TextHAlignAsString = "Left"
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.HeaderAppearance = Appearance298
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance299.BackColor = System.Drawing.SystemColors.Window
        Appearance299.BorderColor = System.Drawing.Color.Silver
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.RowAppearance = Appearance299
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance300.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbTipo_De_Solicitud.DisplayLayout.Override.TemplateAddRowAppearance = Appearance300
        Me.cmbTipo_De_Solicitud.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTipo_De_Solicitud.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTipo_De_Solicitud.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbTipo_De_Solicitud.DisplayMember = "NOMBRE"
        Me.cmbTipo_De_Solicitud.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipo_De_Solicitud.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipo_De_Solicitud.Location = New System.Drawing.Point(9, 29)
        Me.cmbTipo_De_Solicitud.Name = "cmbTipo_De_Solicitud"
        Me.cmbTipo_De_Solicitud.Size = New System.Drawing.Size(121, 22)
        Me.cmbTipo_De_Solicitud.TabIndex = 0
        Me.cmbTipo_De_Solicitud.Tag = "REQUERIDO"
        Me.cmbTipo_De_Solicitud.ValueMember = "NID"
        '
        'TIPOSOLICITUDACCESOBindingSource
        '
        Me.TIPOSOLICITUDACCESOBindingSource.DataMember = "TIPOSOLICITUD_ACCESO"
        Me.TIPOSOLICITUDACCESOBindingSource.DataSource = Me.Catalogos
        '
        'lblNumeroEmpresa
        '
        Appearance301.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance301.BackColorDisabled = System.Drawing.Color.Black
        Me.lblNumeroEmpresa.Appearance = Appearance301
        Me.lblNumeroEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroEmpresa.Location = New System.Drawing.Point(774, 15)
        Me.lblNumeroEmpresa.Name = "lblNumeroEmpresa"
        Me.lblNumeroEmpresa.Size = New System.Drawing.Size(113, 14)
        Me.lblNumeroEmpresa.TabIndex = 17
        Me.lblNumeroEmpresa.Text = "Registro de Empresa"
        Me.lblNumeroEmpresa.Visible = False
        '
        'txtNidEmpresa
        '
        Appearance304.BackColorDisabled = System.Drawing.Color.Beige
        Appearance304.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNidEmpresa.Appearance = Appearance304
        Me.txtNidEmpresa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNidEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNidEmpresa.Location = New System.Drawing.Point(809, 29)
        Me.txtNidEmpresa.Name = "txtNidEmpresa"
        Me.txtNidEmpresa.Size = New System.Drawing.Size(67, 21)
        Me.txtNidEmpresa.TabIndex = 4
        Me.txtNidEmpresa.Tag = ""
        Me.txtNidEmpresa.Visible = False
        '
        'grpCuerpo4
        '
        Me.grpCuerpo4.Controls.Add(Me.txtIDCredencialAcuseRecibo)
        Me.grpCuerpo4.Controls.Add(Me.lblIDCredencialAcuse)
        Me.grpCuerpo4.Controls.Add(Me.txtNombreQuienRecibe)
        Me.grpCuerpo4.Controls.Add(Me.UltraLabel2)
        Me.grpCuerpo4.Controls.Add(Me.lblFechaEntrega)
        Me.grpCuerpo4.Controls.Add(Me.dtpfechaEntrega)
        Me.grpCuerpo4.Controls.Add(Me.btnNumeroMenos)
        Me.grpCuerpo4.Controls.Add(Me.btnNumeroMas)
        Me.grpCuerpo4.Controls.Add(Me.txtCantidadEntregada)
        Me.grpCuerpo4.Controls.Add(Me.lblEtiqueta1)
        Me.grpCuerpo4.Controls.Add(Me.lblNumeroDeCredenciales)
        Me.grpCuerpo4.Location = New System.Drawing.Point(5, 510)
        Me.grpCuerpo4.Name = "grpCuerpo4"
        Me.grpCuerpo4.Size = New System.Drawing.Size(445, 116)
        Me.grpCuerpo4.TabIndex = 4
        Me.grpCuerpo4.Text = "Entrega de Credenciales"
        Me.grpCuerpo4.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'lblFechaEntrega
        '
        Appearance306.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance306.BackColorDisabled = System.Drawing.Color.Black
        Me.lblFechaEntrega.Appearance = Appearance306
        Me.lblFechaEntrega.Location = New System.Drawing.Point(6, 43)
        Me.lblFechaEntrega.Name = "lblFechaEntrega"
        Me.lblFechaEntrega.Size = New System.Drawing.Size(82, 15)
        Me.lblFechaEntrega.TabIndex = 136
        Me.lblFechaEntrega.Text = "Fecha Entrega"
        '
        'btnNumeroMenos
        '
        Me.btnNumeroMenos.Location = New System.Drawing.Point(71, 17)
        Me.btnNumeroMenos.Name = "btnNumeroMenos"
        Me.btnNumeroMenos.Size = New System.Drawing.Size(17, 23)
        Me.btnNumeroMenos.TabIndex = 0
        Me.btnNumeroMenos.Text = "-"
        '
        'btnNumeroMas
        '
        Me.btnNumeroMas.Location = New System.Drawing.Point(137, 17)
        Me.btnNumeroMas.Name = "btnNumeroMas"
        Me.btnNumeroMas.Size = New System.Drawing.Size(17, 23)
        Me.btnNumeroMas.TabIndex = 2
        Me.btnNumeroMas.Text = "+"
        '
        'lblEtiqueta1
        '
        Appearance307.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance307.BackColorDisabled = System.Drawing.Color.Black
        Me.lblEtiqueta1.Appearance = Appearance307
        Me.lblEtiqueta1.Location = New System.Drawing.Point(169, 18)
        Me.lblEtiqueta1.Name = "lblEtiqueta1"
        Me.lblEtiqueta1.Size = New System.Drawing.Size(219, 17)
        Me.lblEtiqueta1.TabIndex = 11
        Me.lblEtiqueta1.Text = "Credenciales o Pases Vehicular"
        '
        'lblNumeroDeCredenciales
        '
        Appearance308.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance308.BackColorDisabled = System.Drawing.Color.Black
        Me.lblNumeroDeCredenciales.Appearance = Appearance308
        Me.lblNumeroDeCredenciales.Location = New System.Drawing.Point(6, 18)
        Me.lblNumeroDeCredenciales.Name = "lblNumeroDeCredenciales"
        Me.lblNumeroDeCredenciales.Size = New System.Drawing.Size(54, 17)
        Me.lblNumeroDeCredenciales.TabIndex = 0
        Me.lblNumeroDeCredenciales.Text = "Entrega:"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.txtAgente_Aduanal)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox1.Controls.Add(Me.txtRepresentante_Legal)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox1.Controls.Add(Me.txtPatente)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.txtNombre_Responsable)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(452, 510)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(445, 116)
        Me.UltraGroupBox1.TabIndex = 5
        Me.UltraGroupBox1.Text = "Responsable Solicitud"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'ofdControlArchivos
        '
        Me.ofdControlArchivos.FileName = "OpenFileDialog1"
        '
        'documentoFormatoUnico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(897, 626)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.grpCuerpo4)
        Me.Controls.Add(Me.grpDatosGenerales)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpoInfo2)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Name = "documentoFormatoUnico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formato Unico Para Tramites De Acceso al Recinto Portuario"
        CType(Me.cmbTipoPersona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOPERSONALACCESOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccesoPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOACCESOPERSONALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaNacimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaVigenciaPoliza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabPersonal.ResumeLayout(False)
        Me.utabPersonal.PerformLayout()
        CType(Me.gridColeccionPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FORMATOUNICOPERSONALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AuxDoctoFormatoUnico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabVehiculos.ResumeLayout(False)
        Me.utabVehiculos.PerformLayout()
        CType(Me.gridColeccionVehiculos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FORMATOUNICOVEHICULOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabAnexos.ResumeLayout(False)
        Me.utabAnexos.PerformLayout()
        CType(Me.cmbTipoArchivoAcceso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOARCHIVOACCESOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.pdfCtrlCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoInfo2.ResumeLayout(False)
        CType(Me.grpCuerpoDeColecciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoDeColecciones.ResumeLayout(False)
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.txtCantidadEntregada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacionesGenerales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAreaQueVisita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AREAACCESOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreAreaEspecifica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMotivoActividad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaProveedora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDCredencialAcuseRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreQuienRecibe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpfechaEntrega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgente_Aduanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentante_Legal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre_Responsable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinVigencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaInicioVigencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errorProviderDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDatosGenerales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDatosGenerales.ResumeLayout(False)
        Me.grpDatosGenerales.PerformLayout()
        CType(Me.cmbTipo_De_Empresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOEMPRESAACCESOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazon_Social_Solicitante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optTipo_De_Tramite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoInfo1.ResumeLayout(False)
        Me.grpCuerpoInfo1.PerformLayout()
        CType(Me.cmbTipo_De_Solicitud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOSOLICITUDACCESOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo4.ResumeLayout(False)
        Me.grpCuerpo4.PerformLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
