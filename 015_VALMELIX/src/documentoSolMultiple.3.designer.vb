Partial Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLERECTIFICA", -1)
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NidPadre")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_rec", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Info_original")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Exporta a Excel lista de Vehiculos duplicados", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLEVEHICULO_DUP", -1)
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NidPadre")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FolioDeposito")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Buque")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vin")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modelo")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("REGIMENES", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Regimen o Clave de Pedimento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Número de Pedimento, sin Prefijo de Patente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Número de Registro Naviera", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Número de Booking", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNumeroLicencia
        '
        Me.txtNumeroLicencia.Location = New System.Drawing.Point(139, 13)
        Me.txtNumeroLicencia.MaxLength = 25
        Me.txtNumeroLicencia.Name = "txtNumeroLicencia"
        Me.txtNumeroLicencia.Size = New System.Drawing.Size(326, 21)
        Me.txtNumeroLicencia.TabIndex = 0
        Me.txtNumeroLicencia.Tag = ""
        Me.txtNumeroLicencia.Text = "NUMERO DE  LICENCIA"
        '
        'lblNumeroLicencia
        '
        Me.lblNumeroLicencia.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroLicencia.Location = New System.Drawing.Point(24, 17)
        Me.lblNumeroLicencia.Name = "lblNumeroLicencia"
        Me.lblNumeroLicencia.Size = New System.Drawing.Size(104, 14)
        Me.lblNumeroLicencia.TabIndex = 87
        Me.lblNumeroLicencia.Text = "Num. Licencia"
        '
        'txtNombreChofer
        '
        Me.txtNombreChofer.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreChofer.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreChofer.Location = New System.Drawing.Point(139, 41)
        Me.txtNombreChofer.MaxLength = 250
        Me.txtNombreChofer.Name = "txtNombreChofer"
        Me.txtNombreChofer.Size = New System.Drawing.Size(352, 21)
        Me.txtNombreChofer.TabIndex = 2
        Me.txtNombreChofer.Tag = ""
        Me.txtNombreChofer.Text = "NOMBRE CHOFER"
        '
        'lblNombreChofer
        '
        Me.lblNombreChofer.BackColor = System.Drawing.Color.Transparent
        Me.lblNombreChofer.Location = New System.Drawing.Point(24, 45)
        Me.lblNombreChofer.Name = "lblNombreChofer"
        Me.lblNombreChofer.Size = New System.Drawing.Size(104, 14)
        Me.lblNombreChofer.TabIndex = 85
        Me.lblNombreChofer.Text = "Nombre Chofer"
        '
        'txtLineaTransportista
        '
        Me.txtLineaTransportista.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLineaTransportista.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtLineaTransportista.Location = New System.Drawing.Point(139, 68)
        Me.txtLineaTransportista.MaxLength = 50
        Me.txtLineaTransportista.Name = "txtLineaTransportista"
        Me.txtLineaTransportista.Size = New System.Drawing.Size(352, 21)
        Me.txtLineaTransportista.TabIndex = 3
        Me.txtLineaTransportista.Tag = ""
        Me.txtLineaTransportista.Text = "LINEA TRANSPORTISTA"
        '
        'lblLineaTransportista
        '
        Me.lblLineaTransportista.BackColor = System.Drawing.Color.Transparent
        Me.lblLineaTransportista.Location = New System.Drawing.Point(24, 72)
        Me.lblLineaTransportista.Name = "lblLineaTransportista"
        Me.lblLineaTransportista.Size = New System.Drawing.Size(104, 14)
        Me.lblLineaTransportista.TabIndex = 83
        Me.lblLineaTransportista.Text = "Línea Transportista"
        '
        'utabRectificaciones
        '
        Me.utabRectificaciones.Controls.Add(Me.gridRectificaciones)
        Me.utabRectificaciones.Controls.Add(Me.dtpFechaSolicitud)
        Me.utabRectificaciones.Controls.Add(Me.lblFechaRectificacion)
        Me.utabRectificaciones.Controls.Add(Me.dtpFechaRectificacion)
        Me.utabRectificaciones.Controls.Add(Me.chkRectificado)
        Me.utabRectificaciones.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabRectificaciones.Name = "utabRectificaciones"
        Me.utabRectificaciones.Size = New System.Drawing.Size(516, 164)
        '
        'gridRectificaciones
        '
        Me.gridRectificaciones.DataSource = Me.SOLMULTIPLERECTIFICABindingSource
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridRectificaciones.DisplayLayout.Appearance = Appearance13
        UltraGridColumn41.Header.VisiblePosition = 0
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 1
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 2
        UltraGridColumn43.Width = 196
        UltraGridColumn45.Header.VisiblePosition = 3
        UltraGridColumn45.Width = 263
        UltraGridColumn46.Header.VisiblePosition = 4
        UltraGridColumn46.Hidden = True
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn45, UltraGridColumn46})
        Me.gridRectificaciones.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.gridRectificaciones.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridRectificaciones.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.gridRectificaciones.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridRectificaciones.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.gridRectificaciones.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridRectificaciones.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.gridRectificaciones.DisplayLayout.MaxColScrollRegions = 1
        Me.gridRectificaciones.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridRectificaciones.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridRectificaciones.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.gridRectificaciones.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridRectificaciones.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Me.gridRectificaciones.DisplayLayout.Override.CardAreaAppearance = Appearance43
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridRectificaciones.DisplayLayout.Override.CellAppearance = Appearance19
        Me.gridRectificaciones.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridRectificaciones.DisplayLayout.Override.CellPadding = 0
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.gridRectificaciones.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance21.TextHAlignAsString = "Left"
        Me.gridRectificaciones.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.gridRectificaciones.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridRectificaciones.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Me.gridRectificaciones.DisplayLayout.Override.RowAppearance = Appearance22
        Me.gridRectificaciones.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridRectificaciones.DisplayLayout.Override.TemplateAddRowAppearance = Appearance23
        Me.gridRectificaciones.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridRectificaciones.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridRectificaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridRectificaciones.Location = New System.Drawing.Point(7, 35)
        Me.gridRectificaciones.Name = "gridRectificaciones"
        Me.gridRectificaciones.Size = New System.Drawing.Size(497, 123)
        Me.gridRectificaciones.TabIndex = 3
        Me.gridRectificaciones.Text = "Datos de la Operación"
        '
        'SOLMULTIPLERECTIFICABindingSource
        '
        Me.SOLMULTIPLERECTIFICABindingSource.DataMember = "SOLMULTIPLERECTIFICA"
        Me.SOLMULTIPLERECTIFICABindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'dtpFechaSolicitud
        '
        Me.dtpFechaSolicitud.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaSolicitud.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaSolicitud.Enabled = False
        Me.dtpFechaSolicitud.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaSolicitud.FormatString = ""
        Me.dtpFechaSolicitud.Location = New System.Drawing.Point(27, 3)
        Me.dtpFechaSolicitud.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaSolicitud.Name = "dtpFechaSolicitud"
        Me.dtpFechaSolicitud.Size = New System.Drawing.Size(58, 21)
        Me.dtpFechaSolicitud.TabIndex = 0
        Me.dtpFechaSolicitud.Tag = ""
        Me.dtpFechaSolicitud.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaSolicitud.Visible = False
        '
        'lblFechaRectificacion
        '
        Me.lblFechaRectificacion.BackColor = System.Drawing.Color.Transparent
        Me.lblFechaRectificacion.Location = New System.Drawing.Point(229, 4)
        Me.lblFechaRectificacion.Name = "lblFechaRectificacion"
        Me.lblFechaRectificacion.Size = New System.Drawing.Size(87, 14)
        Me.lblFechaRectificacion.TabIndex = 1
        Me.lblFechaRectificacion.Text = "Fecha Rect."
        '
        'dtpFechaRectificacion
        '
        Me.dtpFechaRectificacion.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaRectificacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaRectificacion.Enabled = False
        Me.dtpFechaRectificacion.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaRectificacion.FormatString = ""
        Me.dtpFechaRectificacion.Location = New System.Drawing.Point(351, 0)
        Me.dtpFechaRectificacion.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaRectificacion.Name = "dtpFechaRectificacion"
        Me.dtpFechaRectificacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaRectificacion.TabIndex = 2
        Me.dtpFechaRectificacion.Tag = ""
        Me.dtpFechaRectificacion.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        '
        'chkRectificado
        '
        Me.chkRectificado.AutoSize = True
        Me.chkRectificado.Location = New System.Drawing.Point(124, 3)
        Me.chkRectificado.Name = "chkRectificado"
        Me.chkRectificado.Size = New System.Drawing.Size(92, 18)
        Me.chkRectificado.TabIndex = 147
        Me.chkRectificado.Text = "¿Rectificado?"
        Me.chkRectificado.UseVisualStyleBackColor = True
        '
        'utabVehiculosDuplicados
        '
        Me.utabVehiculosDuplicados.Controls.Add(Me.btnXlsVehiculosDuplicados)
        Me.utabVehiculosDuplicados.Controls.Add(Me.gridVehiculosDuplicados)
        Me.utabVehiculosDuplicados.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabVehiculosDuplicados.Name = "utabVehiculosDuplicados"
        Me.utabVehiculosDuplicados.Size = New System.Drawing.Size(516, 164)
        '
        'btnXlsVehiculosDuplicados
        '
        Appearance12.BackColor = System.Drawing.Color.Gainsboro
        Appearance12.Image = My.Resources.Resources.excel
        Me.btnXlsVehiculosDuplicados.Appearance = Appearance12
        Me.btnXlsVehiculosDuplicados.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnXlsVehiculosDuplicados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXlsVehiculosDuplicados.Location = New System.Drawing.Point(476, 7)
        Me.btnXlsVehiculosDuplicados.Name = "btnXlsVehiculosDuplicados"
        Me.btnXlsVehiculosDuplicados.Size = New System.Drawing.Size(28, 25)
        Me.btnXlsVehiculosDuplicados.TabIndex = 87
        UltraToolTipInfo1.ToolTipText = "Exporta a Excel lista de Vehiculos duplicados"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnXlsVehiculosDuplicados, UltraToolTipInfo1)
        '
        'gridVehiculosDuplicados
        '
        Me.gridVehiculosDuplicados.DataSource = Me.SOLMULTIPLEVEHICULODUPBindingSource
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridVehiculosDuplicados.DisplayLayout.Appearance = Appearance31
        UltraGridColumn47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn47.Header.VisiblePosition = 0
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn48.Header.VisiblePosition = 1
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn50.Header.VisiblePosition = 3
        UltraGridColumn51.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn51.Header.VisiblePosition = 4
        UltraGridColumn51.Width = 195
        UltraGridColumn52.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn52.Header.VisiblePosition = 5
        UltraGridColumn53.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn53.Header.VisiblePosition = 6
        UltraGridColumn54.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn54.Header.VisiblePosition = 7
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54})
        Me.gridVehiculosDuplicados.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.gridVehiculosDuplicados.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridVehiculosDuplicados.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.gridVehiculosDuplicados.DisplayLayout.GroupByBox.Appearance = Appearance32
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridVehiculosDuplicados.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
        Me.gridVehiculosDuplicados.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance34.BackColor2 = System.Drawing.SystemColors.Control
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridVehiculosDuplicados.DisplayLayout.GroupByBox.PromptAppearance = Appearance34
        Me.gridVehiculosDuplicados.DisplayLayout.MaxColScrollRegions = 1
        Me.gridVehiculosDuplicados.DisplayLayout.MaxRowScrollRegions = 1
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridVehiculosDuplicados.DisplayLayout.Override.ActiveCellAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.SystemColors.Highlight
        Appearance36.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridVehiculosDuplicados.DisplayLayout.Override.ActiveRowAppearance = Appearance36
        Me.gridVehiculosDuplicados.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridVehiculosDuplicados.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Me.gridVehiculosDuplicados.DisplayLayout.Override.CardAreaAppearance = Appearance37
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Appearance38.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridVehiculosDuplicados.DisplayLayout.Override.CellAppearance = Appearance38
        Me.gridVehiculosDuplicados.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridVehiculosDuplicados.DisplayLayout.Override.CellPadding = 0
        Appearance39.BackColor = System.Drawing.SystemColors.Control
        Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance39.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance39.BorderColor = System.Drawing.SystemColors.Window
        Me.gridVehiculosDuplicados.DisplayLayout.Override.GroupByRowAppearance = Appearance39
        Appearance40.TextHAlignAsString = "Left"
        Me.gridVehiculosDuplicados.DisplayLayout.Override.HeaderAppearance = Appearance40
        Me.gridVehiculosDuplicados.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridVehiculosDuplicados.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Me.gridVehiculosDuplicados.DisplayLayout.Override.RowAppearance = Appearance41
        Me.gridVehiculosDuplicados.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridVehiculosDuplicados.DisplayLayout.Override.TemplateAddRowAppearance = Appearance42
        Me.gridVehiculosDuplicados.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridVehiculosDuplicados.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridVehiculosDuplicados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridVehiculosDuplicados.Location = New System.Drawing.Point(7, 35)
        Me.gridVehiculosDuplicados.Name = "gridVehiculosDuplicados"
        Me.gridVehiculosDuplicados.Size = New System.Drawing.Size(497, 123)
        Me.gridVehiculosDuplicados.TabIndex = 2
        Me.gridVehiculosDuplicados.Text = "Datos de la Operación"
        '
        'SOLMULTIPLEVEHICULODUPBindingSource
        '
        Me.SOLMULTIPLEVEHICULODUPBindingSource.DataMember = "SOLMULTIPLEVEHICULO_DUP"
        Me.SOLMULTIPLEVEHICULODUPBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.lblEstado)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.lblEmisor)
        Me.grpEncabezado.Controls.Add(Me.lblFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.lblCodigo)
        Me.grpEncabezado.Location = New System.Drawing.Point(3, 45)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(517, 67)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DateTime = New Date(2010, 3, 1, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 14)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        Me.dtpFechaDeCreacion.Value = New Date(2010, 3, 1, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 39)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 3
        Me.txtEstado.Text = "Elaboracion"
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(9, 44)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(52, 16)
        Me.lblEstado.TabIndex = 7
        Me.lblEstado.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 39)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 4
        Me.txtEmisor.Text = "Juan Perez"
        '
        'lblEmisor
        '
        Me.lblEmisor.Location = New System.Drawing.Point(227, 44)
        Me.lblEmisor.Name = "lblEmisor"
        Me.lblEmisor.Size = New System.Drawing.Size(44, 16)
        Me.lblEmisor.TabIndex = 5
        Me.lblEmisor.Text = "Emisor"
        '
        'lblFechaDeCreacion
        '
        Me.lblFechaDeCreacion.Location = New System.Drawing.Point(227, 19)
        Me.lblFechaDeCreacion.Name = "lblFechaDeCreacion"
        Me.lblFechaDeCreacion.Size = New System.Drawing.Size(89, 16)
        Me.lblFechaDeCreacion.TabIndex = 2
        Me.lblFechaDeCreacion.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 14)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'lblCodigo
        '
        Me.lblCodigo.Location = New System.Drawing.Point(8, 19)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(53, 16)
        Me.lblCodigo.TabIndex = 0
        Me.lblCodigo.Text = "Codigo"
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Controls.Add(Me.lblRegimen)
        Me.grpCuerpo.Controls.Add(Me.cmbRegimen)
        Me.grpCuerpo.Controls.Add(Me.txtPedimento)
        Me.grpCuerpo.Controls.Add(Me.lblPedimento)
        Me.grpCuerpo.Controls.Add(Me.lblRegistro)
        Me.grpCuerpo.Controls.Add(Me.lblBooking)
        Me.grpCuerpo.Controls.Add(Me.txtRegistro)
        Me.grpCuerpo.Controls.Add(Me.txtBooking)
        Me.grpCuerpo.Location = New System.Drawing.Point(4, 421)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(516, 66)
        Me.grpCuerpo.TabIndex = 6
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.XPThemed
        '
        'lblRegimen
        '
        Me.lblRegimen.BackColor = System.Drawing.Color.Transparent
        Me.lblRegimen.Location = New System.Drawing.Point(210, 40)
        Me.lblRegimen.Name = "lblRegimen"
        Me.lblRegimen.Size = New System.Drawing.Size(52, 14)
        Me.lblRegimen.TabIndex = 110
        Me.lblRegimen.Text = "Regimen"
        '
        'cmbRegimen
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Beige
        Appearance29.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.cmbRegimen.Appearance = Appearance29
        Me.cmbRegimen.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRegimen.DataSource = Me.REGIMENESBindingSource
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbRegimen.DisplayLayout.Appearance = Appearance11
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 50
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 202
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.cmbRegimen.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmbRegimen.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRegimen.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRegimen.DisplayLayout.GroupByBox.Appearance = Appearance10
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRegimen.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance1
        Me.cmbRegimen.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance2.BackColor2 = System.Drawing.SystemColors.Control
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRegimen.DisplayLayout.GroupByBox.PromptAppearance = Appearance2
        Me.cmbRegimen.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbRegimen.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbRegimen.DisplayLayout.Override.ActiveCellAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.Highlight
        Appearance4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbRegimen.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.cmbRegimen.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRegimen.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRegimen.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance6.BorderColor = System.Drawing.Color.Silver
        Appearance6.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbRegimen.DisplayLayout.Override.CellAppearance = Appearance6
        Me.cmbRegimen.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbRegimen.DisplayLayout.Override.CellPadding = 0
        Appearance7.BackColor = System.Drawing.SystemColors.Control
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRegimen.DisplayLayout.Override.GroupByRowAppearance = Appearance7
        Appearance8.TextHAlignAsString = "Left"
        Me.cmbRegimen.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.cmbRegimen.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbRegimen.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Me.cmbRegimen.DisplayLayout.Override.RowAppearance = Appearance9
        Me.cmbRegimen.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbRegimen.DisplayLayout.Override.TemplateAddRowAppearance = Appearance28
        Me.cmbRegimen.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbRegimen.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbRegimen.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbRegimen.DisplayMember = "CLAVE"
        Me.cmbRegimen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRegimen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRegimen.Location = New System.Drawing.Point(266, 35)
        Me.cmbRegimen.MaxLength = 2
        Me.cmbRegimen.Name = "cmbRegimen"
        Me.cmbRegimen.Size = New System.Drawing.Size(39, 22)
        Me.cmbRegimen.TabIndex = 3
        Me.cmbRegimen.Tag = ""
        UltraToolTipInfo2.ToolTipText = "Regimen o Clave de Pedimento"
        Me.tooTipGeneral.SetUltraToolTip(Me.cmbRegimen, UltraToolTipInfo2)
        Me.cmbRegimen.ValueMember = "CLAVE"
        '
        'REGIMENESBindingSource
        '
        Me.REGIMENESBindingSource.DataMember = "REGIMENES"
        Me.REGIMENESBindingSource.DataSource = Me.Catalogos
        '
        'txtPedimento
        '
        Appearance30.BackColorDisabled = System.Drawing.Color.Beige
        Appearance30.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtPedimento.Appearance = Appearance30
        Me.txtPedimento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPedimento.Location = New System.Drawing.Point(107, 36)
        Me.txtPedimento.MaxLength = 12
        Me.txtPedimento.Name = "txtPedimento"
        Me.txtPedimento.Size = New System.Drawing.Size(100, 21)
        Me.txtPedimento.TabIndex = 2
        Me.txtPedimento.Tag = ""
        Me.txtPedimento.Text = "Pedimento"
        UltraToolTipInfo3.ToolTipText = "Número de Pedimento, sin Prefijo de Patente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtPedimento, UltraToolTipInfo3)
        '
        'lblPedimento
        '
        Me.lblPedimento.BackColor = System.Drawing.Color.Transparent
        Me.lblPedimento.Location = New System.Drawing.Point(47, 40)
        Me.lblPedimento.Name = "lblPedimento"
        Me.lblPedimento.Size = New System.Drawing.Size(61, 14)
        Me.lblPedimento.TabIndex = 109
        Me.lblPedimento.Text = "Pedimento"
        '
        'lblRegistro
        '
        Me.lblRegistro.BackColor = System.Drawing.Color.Transparent
        Me.lblRegistro.Location = New System.Drawing.Point(210, 11)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(52, 14)
        Me.lblRegistro.TabIndex = 106
        Me.lblRegistro.Text = "Registro"
        '
        'lblBooking
        '
        Me.lblBooking.BackColor = System.Drawing.Color.Transparent
        Me.lblBooking.Location = New System.Drawing.Point(49, 11)
        Me.lblBooking.Name = "lblBooking"
        Me.lblBooking.Size = New System.Drawing.Size(52, 14)
        Me.lblBooking.TabIndex = 105
        Me.lblBooking.Text = "Booking"
        '
        'txtRegistro
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Beige
        Appearance45.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtRegistro.Appearance = Appearance45
        Me.txtRegistro.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRegistro.Location = New System.Drawing.Point(266, 6)
        Me.txtRegistro.MaxLength = 10
        Me.txtRegistro.Name = "txtRegistro"
        Me.txtRegistro.Size = New System.Drawing.Size(96, 21)
        Me.txtRegistro.TabIndex = 1
        Me.txtRegistro.Tag = ""
        Me.txtRegistro.Text = "Registro"
        UltraToolTipInfo4.ToolTipText = "Número de Registro Naviera"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtRegistro, UltraToolTipInfo4)
        '
        'txtBooking
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Beige
        Appearance46.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtBooking.Appearance = Appearance46
        Me.txtBooking.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBooking.Location = New System.Drawing.Point(107, 6)
        Me.txtBooking.MaxLength = 15
        Me.txtBooking.Name = "txtBooking"
        Me.txtBooking.Size = New System.Drawing.Size(100, 21)
        Me.txtBooking.TabIndex = 0
        Me.txtBooking.Tag = ""
        Me.txtBooking.Text = "Booking"
        UltraToolTipInfo5.ToolTipText = "Número de Booking"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtBooking, UltraToolTipInfo5)
        '
        'tlbarBtnNuevo
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance47.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance47.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance47.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance47.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance47
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 6)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
    End Sub

End Class
