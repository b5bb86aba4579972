Partial Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo68 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Area de trabajo o visita", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo69 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Area de trabajo o visita", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo70 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Area Especifica, mas a detalle de area que visita", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo72 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Motivo y actividad a realizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo73 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Describir detalladamente el motivo y actividad a realizar", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo74 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo(" Nombre de Empresa, Institución o Dependencia donde labora o represente la persona " & _
                " y/o vehiculo de quien se requiere el acceso", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo(" Nombre de Empresa, Institución o Dependencia donde labora o represente la persona " & _
                " y/o vehiculo de quien se requiere el acceso", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo84 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("ID de la Credencial de quien recibe", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo75 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("ID de la Credencial de quien recibe", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo76 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre de quien Recibe los pases o credenciales", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo77 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre de quien Recibe los pases o credenciales", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo78 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Fecha de Entrega", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo66 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Agente Aduanal", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Agente Aduanal", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Representante Legal", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Representante Legal", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Numero de Patente Aduanal", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo14 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Numero de Patente Aduanal", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Responsable de la Solicitud", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo16 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Responsable de la Solicitud", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo88 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Fecha de Fin de Vigencia de Permiso", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo89 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Fecha de Inicio de Vigencia de Permiso", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo90 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Opcion si desea que se entrege credencial marque la casilla", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOEMPRESA_ACCESO", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cmbAreaQueVisita.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbAreaQueVisita.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbAreaQueVisita.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.cmbAreaQueVisita.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbAreaQueVisita.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.cmbAreaQueVisita.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbAreaQueVisita.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbAreaQueVisita.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.Highlight
        Appearance49.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbAreaQueVisita.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.cmbAreaQueVisita.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbAreaQueVisita.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Me.cmbAreaQueVisita.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Appearance51.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbAreaQueVisita.DisplayLayout.Override.CellAppearance = Appearance51
        Me.cmbAreaQueVisita.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbAreaQueVisita.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbAreaQueVisita.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        Appearance53.TextHAlignAsString = "Left"
        Me.cmbAreaQueVisita.DisplayLayout.Override.HeaderAppearance = Appearance53
        Me.cmbAreaQueVisita.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbAreaQueVisita.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Me.cmbAreaQueVisita.DisplayLayout.Override.RowAppearance = Appearance54
        Me.cmbAreaQueVisita.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbAreaQueVisita.DisplayLayout.Override.TemplateAddRowAppearance = Appearance55
        Me.cmbAreaQueVisita.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbAreaQueVisita.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbAreaQueVisita.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbAreaQueVisita.DisplayMember = "NOMBRE"
        Me.cmbAreaQueVisita.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbAreaQueVisita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAreaQueVisita.Location = New System.Drawing.Point(84, 27)
        Me.cmbAreaQueVisita.Name = "cmbAreaQueVisita"
        Me.cmbAreaQueVisita.Size = New System.Drawing.Size(121, 22)
        Me.cmbAreaQueVisita.TabIndex = 1
        UltraToolTipInfo68.ToolTipText = "Area de trabajo o visita"
        Me.toolTipGeneral.SetUltraToolTip(Me.cmbAreaQueVisita, UltraToolTipInfo68)
        Me.cmbAreaQueVisita.ValueMember = "NID"
        '
        'AREAACCESOBindingSource
        '
        Me.AREAACCESOBindingSource.DataMember = "AREA_ACCESO"
        Me.AREAACCESOBindingSource.DataSource = Me.Catalogos
        '
        'lblArea
        '
        Appearance56.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance56.BackColorDisabled = System.Drawing.Color.Black
        Me.lblArea.Appearance = Appearance56
        Me.lblArea.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblArea.Location = New System.Drawing.Point(6, 29)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(69, 14)
        Me.lblArea.TabIndex = 139
        Me.lblArea.Text = "Area que Visita"
        UltraToolTipInfo69.ToolTipText = "Area de trabajo o visita"
        Me.toolTipGeneral.SetUltraToolTip(Me.lblArea, UltraToolTipInfo69)
        '
        'txtNombreAreaEspecifica
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Beige
        Appearance57.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNombreAreaEspecifica.Appearance = Appearance57
        Me.txtNombreAreaEspecifica.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreAreaEspecifica.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreAreaEspecifica.Location = New System.Drawing.Point(209, 27)
        Me.txtNombreAreaEspecifica.Name = "txtNombreAreaEspecifica"
        Me.txtNombreAreaEspecifica.Size = New System.Drawing.Size(302, 21)
        Me.txtNombreAreaEspecifica.TabIndex = 2
        Me.txtNombreAreaEspecifica.Tag = ""
        Me.txtNombreAreaEspecifica.Text = "AREA ESPECIFICA"
        UltraToolTipInfo70.ToolTipText = "Area Especifica, mas a detalle de area que visita"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtNombreAreaEspecifica, UltraToolTipInfo70)
        '
        'lblMotivoActividad
        '
        Appearance61.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance61.BackColorDisabled = System.Drawing.Color.Black
        Me.lblMotivoActividad.Appearance = Appearance61
        Me.lblMotivoActividad.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblMotivoActividad.Location = New System.Drawing.Point(6, 53)
        Me.lblMotivoActividad.Name = "lblMotivoActividad"
        Me.lblMotivoActividad.Size = New System.Drawing.Size(69, 22)
        Me.lblMotivoActividad.TabIndex = 130
        Me.lblMotivoActividad.Text = "Motivo y Actividad"
        UltraToolTipInfo72.ToolTipText = "Motivo y actividad a realizar"
        Me.toolTipGeneral.SetUltraToolTip(Me.lblMotivoActividad, UltraToolTipInfo72)
        '
        'txtMotivoActividad
        '
        Appearance63.BackColorDisabled = System.Drawing.Color.Beige
        Appearance63.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtMotivoActividad.Appearance = Appearance63
        Me.txtMotivoActividad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMotivoActividad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMotivoActividad.Location = New System.Drawing.Point(84, 50)
        Me.txtMotivoActividad.MaxLength = 250
        Me.txtMotivoActividad.Multiline = True
        Me.txtMotivoActividad.Name = "txtMotivoActividad"
        Me.txtMotivoActividad.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMotivoActividad.Size = New System.Drawing.Size(427, 24)
        Me.txtMotivoActividad.TabIndex = 3
        Me.txtMotivoActividad.Tag = ""
        Me.txtMotivoActividad.Text = "MOTIVO O ACTIVIDAD"
        UltraToolTipInfo73.ToolTipText = "Describir detalladamente el motivo y actividad a realizar"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtMotivoActividad, UltraToolTipInfo73)
        '
        'txtEmpresaProveedora
        '
        Appearance64.BackColorDisabled = System.Drawing.Color.Beige
        Appearance64.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtEmpresaProveedora.Appearance = Appearance64
        Me.txtEmpresaProveedora.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmpresaProveedora.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmpresaProveedora.Location = New System.Drawing.Point(84, 3)
        Me.txtEmpresaProveedora.Name = "txtEmpresaProveedora"
        Me.txtEmpresaProveedora.Size = New System.Drawing.Size(427, 21)
        Me.txtEmpresaProveedora.TabIndex = 0
        Me.txtEmpresaProveedora.Tag = ""
        Me.txtEmpresaProveedora.Text = "EMPRESA PROVEEDORA"
        UltraToolTipInfo74.ToolTipText = " Nombre de Empresa, Institución o Dependencia donde labora o represente la perso" & _
            "na  y/o vehiculo de quien se requiere el acceso"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtEmpresaProveedora, UltraToolTipInfo74)
        '
        'lblEmpresaProveedora
        '
        Appearance65.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance65.BackColorDisabled = System.Drawing.Color.Black
        Me.lblEmpresaProveedora.Appearance = Appearance65
        Me.lblEmpresaProveedora.Location = New System.Drawing.Point(6, 7)
        Me.lblEmpresaProveedora.Name = "lblEmpresaProveedora"
        Me.lblEmpresaProveedora.Size = New System.Drawing.Size(64, 15)
        Me.lblEmpresaProveedora.TabIndex = 127
        Me.lblEmpresaProveedora.Text = "Empresa:"
        UltraToolTipInfo7.ToolTipText = " Nombre de Empresa, Institución o Dependencia donde labora o represente la perso" & _
            "na  y/o vehiculo de quien se requiere el acceso"
        Me.toolTipGeneral.SetUltraToolTip(Me.lblEmpresaProveedora, UltraToolTipInfo7)
        '
        'txtIDCredencialAcuseRecibo
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Beige
        Appearance2.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtIDCredencialAcuseRecibo.Appearance = Appearance2
        Me.txtIDCredencialAcuseRecibo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIDCredencialAcuseRecibo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIDCredencialAcuseRecibo.Location = New System.Drawing.Point(89, 82)
        Me.txtIDCredencialAcuseRecibo.Name = "txtIDCredencialAcuseRecibo"
        Me.txtIDCredencialAcuseRecibo.Size = New System.Drawing.Size(144, 21)
        Me.txtIDCredencialAcuseRecibo.TabIndex = 5
        Me.txtIDCredencialAcuseRecibo.Tag = ""
        UltraToolTipInfo84.ToolTipText = "ID de la Credencial de quien recibe"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtIDCredencialAcuseRecibo, UltraToolTipInfo84)
        '
        'lblIDCredencialAcuse
        '
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BackColorDisabled = System.Drawing.Color.Black
        Me.lblIDCredencialAcuse.Appearance = Appearance4
        Me.lblIDCredencialAcuse.Location = New System.Drawing.Point(6, 86)
        Me.lblIDCredencialAcuse.Name = "lblIDCredencialAcuse"
        Me.lblIDCredencialAcuse.Size = New System.Drawing.Size(82, 15)
        Me.lblIDCredencialAcuse.TabIndex = 139
        Me.lblIDCredencialAcuse.Text = "No. Credencial"
        UltraToolTipInfo75.ToolTipText = "ID de la Credencial de quien recibe"
        Me.toolTipGeneral.SetUltraToolTip(Me.lblIDCredencialAcuse, UltraToolTipInfo75)
        '
        'txtNombreQuienRecibe
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Beige
        Appearance6.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNombreQuienRecibe.Appearance = Appearance6
        Me.txtNombreQuienRecibe.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreQuienRecibe.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreQuienRecibe.Location = New System.Drawing.Point(89, 60)
        Me.txtNombreQuienRecibe.Name = "txtNombreQuienRecibe"
        Me.txtNombreQuienRecibe.Size = New System.Drawing.Size(341, 21)
        Me.txtNombreQuienRecibe.TabIndex = 4
        Me.txtNombreQuienRecibe.Tag = ""
        Me.txtNombreQuienRecibe.Text = "NOMBRE"
        UltraToolTipInfo76.ToolTipText = "Nombre de quien Recibe los pases o credenciales"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtNombreQuienRecibe, UltraToolTipInfo76)
        '
        'UltraLabel2
        '
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.BackColorDisabled = System.Drawing.Color.Black
        Me.UltraLabel2.Appearance = Appearance8
        Me.UltraLabel2.Location = New System.Drawing.Point(6, 64)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(76, 15)
        Me.UltraLabel2.TabIndex = 137
        Me.UltraLabel2.Text = "Recibe"
        UltraToolTipInfo77.ToolTipText = "Nombre de quien Recibe los pases o credenciales"
        Me.toolTipGeneral.SetUltraToolTip(Me.UltraLabel2, UltraToolTipInfo77)
        '
        'dtpfechaEntrega
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Beige
        Appearance10.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.dtpfechaEntrega.Appearance = Appearance10
        Me.dtpfechaEntrega.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpfechaEntrega.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpfechaEntrega.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpfechaEntrega.FormatString = ""
        Me.dtpfechaEntrega.Location = New System.Drawing.Point(89, 39)
        Me.dtpfechaEntrega.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpfechaEntrega.Name = "dtpfechaEntrega"
        Me.dtpfechaEntrega.Size = New System.Drawing.Size(144, 21)
        Me.dtpfechaEntrega.TabIndex = 3
        Me.dtpfechaEntrega.Tag = ""
        UltraToolTipInfo78.ToolTipText = "Fecha de Entrega"
        Me.toolTipGeneral.SetUltraToolTip(Me.dtpfechaEntrega, UltraToolTipInfo78)
        Me.dtpfechaEntrega.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        '
        'txtAgente_Aduanal
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Beige
        Appearance16.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtAgente_Aduanal.Appearance = Appearance16
        Me.txtAgente_Aduanal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAgente_Aduanal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtAgente_Aduanal.Location = New System.Drawing.Point(88, 38)
        Me.txtAgente_Aduanal.Name = "txtAgente_Aduanal"
        Me.txtAgente_Aduanal.Size = New System.Drawing.Size(309, 21)
        Me.txtAgente_Aduanal.TabIndex = 1
        Me.txtAgente_Aduanal.Tag = "REQUERIDO"
        Me.txtAgente_Aduanal.Text = "NOMBRE"
        UltraToolTipInfo66.ToolTipText = "Nombre del Agente Aduanal"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtAgente_Aduanal, UltraToolTipInfo66)
        '
        'UltraLabel6
        '
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.BackColorDisabled = System.Drawing.Color.Black
        Me.UltraLabel6.Appearance = Appearance17
        Me.UltraLabel6.Location = New System.Drawing.Point(6, 38)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(76, 15)
        Me.UltraLabel6.TabIndex = 143
        Me.UltraLabel6.Text = "AA"
        UltraToolTipInfo8.ToolTipText = "Nombre del Agente Aduanal"
        Me.toolTipGeneral.SetUltraToolTip(Me.UltraLabel6, UltraToolTipInfo8)
        '
        'txtRepresentante_Legal
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Beige
        Appearance18.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtRepresentante_Legal.Appearance = Appearance18
        Me.txtRepresentante_Legal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRepresentante_Legal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRepresentante_Legal.Location = New System.Drawing.Point(88, 61)
        Me.txtRepresentante_Legal.Name = "txtRepresentante_Legal"
        Me.txtRepresentante_Legal.Size = New System.Drawing.Size(309, 21)
        Me.txtRepresentante_Legal.TabIndex = 2
        Me.txtRepresentante_Legal.Tag = "REQUERIDO"
        Me.txtRepresentante_Legal.Text = "NOMBRE"
        UltraToolTipInfo11.ToolTipText = "Nombre del Representante Legal"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtRepresentante_Legal, UltraToolTipInfo11)
        '
        'UltraLabel5
        '
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance19.BackColorDisabled = System.Drawing.Color.Black
        Me.UltraLabel5.Appearance = Appearance19
        Me.UltraLabel5.Location = New System.Drawing.Point(6, 56)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(86, 29)
        Me.UltraLabel5.TabIndex = 141
        Me.UltraLabel5.Text = "Representante Legal:"
        UltraToolTipInfo12.ToolTipText = "Nombre del Representante Legal"
        Me.toolTipGeneral.SetUltraToolTip(Me.UltraLabel5, UltraToolTipInfo12)
        '
        'txtPatente
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Beige
        Appearance20.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtPatente.Appearance = Appearance20
        Me.txtPatente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPatente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPatente.Location = New System.Drawing.Point(88, 17)
        Me.txtPatente.Name = "txtPatente"
        Me.txtPatente.Size = New System.Drawing.Size(84, 21)
        Me.txtPatente.TabIndex = 0
        Me.txtPatente.Tag = "REQUERIDO"
        Me.txtPatente.Text = "NOMBRE"
        UltraToolTipInfo13.ToolTipText = "Numero de Patente Aduanal"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtPatente, UltraToolTipInfo13)
        '
        'UltraLabel3
        '
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance23.BackColorDisabled = System.Drawing.Color.Black
        Me.UltraLabel3.Appearance = Appearance23
        Me.UltraLabel3.Location = New System.Drawing.Point(6, 17)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(76, 15)
        Me.UltraLabel3.TabIndex = 139
        Me.UltraLabel3.Text = "Patente"
        UltraToolTipInfo14.ToolTipText = "Numero de Patente Aduanal"
        Me.toolTipGeneral.SetUltraToolTip(Me.UltraLabel3, UltraToolTipInfo14)
        '
        'txtNombre_Responsable
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Beige
        Appearance24.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNombre_Responsable.Appearance = Appearance24
        Me.txtNombre_Responsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre_Responsable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombre_Responsable.Location = New System.Drawing.Point(88, 84)
        Me.txtNombre_Responsable.Name = "txtNombre_Responsable"
        Me.txtNombre_Responsable.Size = New System.Drawing.Size(309, 21)
        Me.txtNombre_Responsable.TabIndex = 3
        Me.txtNombre_Responsable.Tag = "REQUERIDO"
        Me.txtNombre_Responsable.Text = "NOMBRE"
        UltraToolTipInfo15.ToolTipText = "Nombre del Responsable de la Solicitud"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtNombre_Responsable, UltraToolTipInfo15)
        '
        'UltraLabel4
        '
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance25.BackColorDisabled = System.Drawing.Color.Black
        Me.UltraLabel4.Appearance = Appearance25
        Me.UltraLabel4.Location = New System.Drawing.Point(6, 83)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(76, 30)
        Me.UltraLabel4.TabIndex = 137
        Me.UltraLabel4.Text = "Responsable de la Solicitud"
        UltraToolTipInfo16.ToolTipText = "Nombre del Responsable de la Solicitud"
        Me.toolTipGeneral.SetUltraToolTip(Me.UltraLabel4, UltraToolTipInfo16)
        '
        'dtpFechaFinVigencia
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Beige
        Appearance34.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.dtpFechaFinVigencia.Appearance = Appearance34
        Me.dtpFechaFinVigencia.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaFinVigencia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaFinVigencia.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaFinVigencia.FormatString = ""
        Me.dtpFechaFinVigencia.Location = New System.Drawing.Point(588, 50)
        Me.dtpFechaFinVigencia.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaFinVigencia.Name = "dtpFechaFinVigencia"
        Me.dtpFechaFinVigencia.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaFinVigencia.TabIndex = 5
        Me.dtpFechaFinVigencia.Tag = ""
        UltraToolTipInfo88.ToolTipText = "Fecha de Fin de Vigencia de Permiso"
        Me.toolTipGeneral.SetUltraToolTip(Me.dtpFechaFinVigencia, UltraToolTipInfo88)
        Me.dtpFechaFinVigencia.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        '
        'dtpFechaInicioVigencia
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Beige
        Appearance35.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.dtpFechaInicioVigencia.Appearance = Appearance35
        Me.dtpFechaInicioVigencia.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaInicioVigencia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaInicioVigencia.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaInicioVigencia.FormatString = ""
        Me.dtpFechaInicioVigencia.Location = New System.Drawing.Point(588, 28)
        Me.dtpFechaInicioVigencia.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaInicioVigencia.Name = "dtpFechaInicioVigencia"
        Me.dtpFechaInicioVigencia.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaInicioVigencia.TabIndex = 4
        Me.dtpFechaInicioVigencia.Tag = ""
        UltraToolTipInfo89.ToolTipText = "Fecha de Inicio de Vigencia de Permiso"
        Me.toolTipGeneral.SetUltraToolTip(Me.dtpFechaInicioVigencia, UltraToolTipInfo89)
        Me.dtpFechaInicioVigencia.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        '
        'chkEntregaCredencial
        '
        Me.chkEntregaCredencial.AutoSize = True
        Me.chkEntregaCredencial.BackColor = System.Drawing.Color.Transparent
        Me.chkEntregaCredencial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEntregaCredencial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkEntregaCredencial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEntregaCredencial.Location = New System.Drawing.Point(3, 123)
        Me.chkEntregaCredencial.Name = "chkEntregaCredencial"
        Me.chkEntregaCredencial.Size = New System.Drawing.Size(126, 18)
        Me.chkEntregaCredencial.TabIndex = 7
        Me.chkEntregaCredencial.Text = "¿Entrega Credencial?"
        Me.chkEntregaCredencial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        UltraToolTipInfo90.ToolTipText = "Opcion si desea que se entrege credencial marque la casilla"
        Me.toolTipGeneral.SetUltraToolTip(Me.chkEntregaCredencial, UltraToolTipInfo90)
        Me.chkEntregaCredencial.UseVisualStyleBackColor = False
        Me.chkEntregaCredencial.Visible = False
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(506, 99)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(506, 99)
        '
        'errorProviderDocumento
        '
        Me.errorProviderDocumento.ContainerControl = Me
        '
        'grpDatosGenerales
        '
        Me.grpDatosGenerales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDatosGenerales.Controls.Add(Me.lblTipoDeSolicitud)
        Me.grpDatosGenerales.Controls.Add(Me.lblTipoDeServicio)
        Me.grpDatosGenerales.Controls.Add(Me.chkEntregaCredencial)
        Me.grpDatosGenerales.Controls.Add(Me.lblObservacionesGenerales)
        Me.grpDatosGenerales.Controls.Add(Me.txtObservacionesGenerales)
        Me.grpDatosGenerales.Controls.Add(Me.cmbTipo_De_Empresa)
        Me.grpDatosGenerales.Controls.Add(Me.txtRazon_Social_Solicitante)
        Me.grpDatosGenerales.Controls.Add(Me.lblRazonSocial)
        Me.grpDatosGenerales.Controls.Add(Me.optTipo_De_Tramite)
        Me.grpDatosGenerales.Controls.Add(Me.grpCuerpoInfo1)
        Me.grpDatosGenerales.Controls.Add(Me.cmbTipo_De_Solicitud)
        Me.grpDatosGenerales.Controls.Add(Me.lblNumeroEmpresa)
        Me.grpDatosGenerales.Controls.Add(Me.txtNidEmpresa)
        Me.grpDatosGenerales.Location = New System.Drawing.Point(3, 102)
        Me.grpDatosGenerales.Name = "grpDatosGenerales"
        Me.grpDatosGenerales.Size = New System.Drawing.Size(890, 177)
        Me.grpDatosGenerales.TabIndex = 2
        Me.grpDatosGenerales.Text = "Datos Generales de la Solicitud"
        Me.grpDatosGenerales.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'lblTipoDeSolicitud
        '
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.BackColorDisabled = System.Drawing.Color.Black
        Me.lblTipoDeSolicitud.Appearance = Appearance13
        Me.lblTipoDeSolicitud.Location = New System.Drawing.Point(9, 15)
        Me.lblTipoDeSolicitud.Name = "lblTipoDeSolicitud"
        Me.lblTipoDeSolicitud.Size = New System.Drawing.Size(97, 14)
        Me.lblTipoDeSolicitud.TabIndex = 127
        Me.lblTipoDeSolicitud.Text = "Tipo de Solicitud"
        '
        'lblTipoDeServicio
        '
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.BackColorDisabled = System.Drawing.Color.Black
        Me.lblTipoDeServicio.Appearance = Appearance14
        Me.lblTipoDeServicio.Location = New System.Drawing.Point(137, 31)
        Me.lblTipoDeServicio.Name = "lblTipoDeServicio"
        Me.lblTipoDeServicio.Size = New System.Drawing.Size(97, 15)
        Me.lblTipoDeServicio.TabIndex = 126
        Me.lblTipoDeServicio.Text = "Tipo de Empresa"
        '
        'lblObservacionesGenerales
        '
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.BackColorDisabled = System.Drawing.Color.Black
        Me.lblObservacionesGenerales.Appearance = Appearance15
        Me.lblObservacionesGenerales.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblObservacionesGenerales.Location = New System.Drawing.Point(9, 145)
        Me.lblObservacionesGenerales.Name = "lblObservacionesGenerales"
        Me.lblObservacionesGenerales.Size = New System.Drawing.Size(115, 11)
        Me.lblObservacionesGenerales.TabIndex = 8
        Me.lblObservacionesGenerales.Text = "Observaciones Generales"
        '
        'cmbTipo_De_Empresa
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Beige
        Appearance21.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.cmbTipo_De_Empresa.Appearance = Appearance21
        Me.cmbTipo_De_Empresa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTipo_De_Empresa.DataSource = Me.TIPOEMPRESAACCESOBindingSource
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbTipo_De_Empresa.DisplayLayout.Appearance = Appearance22
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Tipo de Empresa"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 160
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.cmbTipo_De_Empresa.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.cmbTipo_De_Empresa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbTipo_De_Empresa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipo_De_Empresa.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipo_De_Empresa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.cmbTipo_De_Empresa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipo_De_Empresa.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.cmbTipo_De_Empresa.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbTipo_De_Empresa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.CellAppearance = Appearance32
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbTipo_De_Empresa.DisplayLayout.Override.CellPadding = 0
    End Sub
End Class
