<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pagoRelacionCliente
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
        Me.components = New System.ComponentModel.Container
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MCIA_CLIENTE_SEL", -1)
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("vid", -1, Nothing, 2, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_maniobra")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id_mcia")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cliente_facturar", -1, Nothing, 1, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, True)
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rfc_cliente", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, True)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MCIA_CLIENTE", -1)
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("vid")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo_maniobra")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id_mcia")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.ulgrpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.gridMercanciaCliente = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MCIACLIENTESELBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Auxiliar = New VALMELIX.DS_Auxiliar
        Me.btnOperDerecha = New Infragistics.Win.Misc.UltraButton
        Me.btnOperIzquierda = New Infragistics.Win.Misc.UltraButton
        Me.txtNombreCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarCliente = New Infragistics.Win.Misc.UltraButton
        Me.txtRfcCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCliente = New Infragistics.Win.Misc.UltraLabel
        Me.gridMercancia = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MCIACLIENTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ulgrpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEmisor = New Infragistics.Win.Misc.UltraLabel
        Me.lblFecha = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCodigo = New Infragistics.Win.Misc.UltraLabel
        Me.chkTodos = New System.Windows.Forms.CheckBox
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.ulgrpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ulgrpCuerpo.SuspendLayout()
        CType(Me.gridMercanciaCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCIACLIENTESELBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRfcCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCIACLIENTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ulgrpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ulgrpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance6
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Office2003Ribbon
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(633, 43)
        Me.grpBarraDeBotones.TabIndex = 34
        '
        'tlbarBtnGrabar
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance3.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance3
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(13, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 34
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance4
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(592, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ulgrpCuerpo
        '
        Me.ulgrpCuerpo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ulgrpCuerpo.Controls.Add(Me.chkTodos)
        Me.ulgrpCuerpo.Controls.Add(Me.gridMercanciaCliente)
        Me.ulgrpCuerpo.Controls.Add(Me.btnOperDerecha)
        Me.ulgrpCuerpo.Controls.Add(Me.btnOperIzquierda)
        Me.ulgrpCuerpo.Controls.Add(Me.txtNombreCliente)
        Me.ulgrpCuerpo.Controls.Add(Me.btnBuscarCliente)
        Me.ulgrpCuerpo.Controls.Add(Me.txtRfcCliente)
        Me.ulgrpCuerpo.Controls.Add(Me.lblCliente)
        Me.ulgrpCuerpo.Controls.Add(Me.gridMercancia)
        Me.ulgrpCuerpo.Location = New System.Drawing.Point(3, 129)
        Me.ulgrpCuerpo.Name = "ulgrpCuerpo"
        Me.ulgrpCuerpo.Size = New System.Drawing.Size(627, 253)
        Me.ulgrpCuerpo.TabIndex = 38
        Me.ulgrpCuerpo.Text = "Relacione Cliente a Facturar"
        Me.ulgrpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'gridMercanciaCliente
        '
        Me.gridMercanciaCliente.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.gridMercanciaCliente.DataSource = Me.MCIACLIENTESELBindingSource
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridMercanciaCliente.DisplayLayout.Appearance = Appearance7
        UltraGridColumn60.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn60.Header.VisiblePosition = 0
        UltraGridColumn60.Width = 62
        UltraGridColumn61.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn61.Header.VisiblePosition = 1
        UltraGridColumn61.Hidden = True
        UltraGridColumn62.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn62.Header.VisiblePosition = 2
        UltraGridColumn62.Width = 111
        UltraGridColumn63.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn63.Header.VisiblePosition = 3
        UltraGridColumn64.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn64.Header.VisiblePosition = 4
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64})
        Me.gridMercanciaCliente.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.gridMercanciaCliente.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridMercanciaCliente.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercanciaCliente.DisplayLayout.GroupByBox.Appearance = Appearance8
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercanciaCliente.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
        Me.gridMercanciaCliente.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance10.BackColor2 = System.Drawing.SystemColors.Control
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercanciaCliente.DisplayLayout.GroupByBox.PromptAppearance = Appearance10
        Me.gridMercanciaCliente.DisplayLayout.MaxColScrollRegions = 1
        Me.gridMercanciaCliente.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridMercanciaCliente.DisplayLayout.Override.ActiveCellAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.SystemColors.Highlight
        Appearance12.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridMercanciaCliente.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.gridMercanciaCliente.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridMercanciaCliente.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridMercanciaCliente.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridMercanciaCliente.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridMercanciaCliente.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Me.gridMercanciaCliente.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Appearance14.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridMercanciaCliente.DisplayLayout.Override.CellAppearance = Appearance14
        Me.gridMercanciaCliente.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridMercanciaCliente.DisplayLayout.Override.CellPadding = 0
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercanciaCliente.DisplayLayout.Override.GroupByRowAppearance = Appearance15
        Appearance1.TextHAlignAsString = "Left"
        Me.gridMercanciaCliente.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.gridMercanciaCliente.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridMercanciaCliente.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Me.gridMercanciaCliente.DisplayLayout.Override.RowAppearance = Appearance16
        Me.gridMercanciaCliente.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridMercanciaCliente.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.gridMercanciaCliente.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.gridMercanciaCliente.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridMercanciaCliente.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridMercanciaCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridMercanciaCliente.Location = New System.Drawing.Point(398, 53)
        Me.gridMercanciaCliente.Name = "gridMercanciaCliente"
        Me.gridMercanciaCliente.Size = New System.Drawing.Size(220, 192)
        Me.gridMercanciaCliente.TabIndex = 20
        '
        'MCIACLIENTESELBindingSource
        '
        Me.MCIACLIENTESELBindingSource.DataMember = "MCIA_CLIENTE_SEL"
        Me.MCIACLIENTESELBindingSource.DataSource = Me.DS_Auxiliar
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnOperDerecha
        '
        Me.btnOperDerecha.Location = New System.Drawing.Point(271, 142)
        Me.btnOperDerecha.Name = "btnOperDerecha"
        Me.btnOperDerecha.Size = New System.Drawing.Size(45, 25)
        Me.btnOperDerecha.TabIndex = 18
        Me.btnOperDerecha.Text = ">"
        '
        'btnOperIzquierda
        '
        Me.btnOperIzquierda.Location = New System.Drawing.Point(271, 173)
        Me.btnOperIzquierda.Name = "btnOperIzquierda"
        Me.btnOperIzquierda.Size = New System.Drawing.Size(45, 25)
        Me.btnOperIzquierda.TabIndex = 19
        Me.btnOperIzquierda.Text = "<"
        '
        'txtNombreCliente
        '
        Me.txtNombreCliente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtNombreCliente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtNombreCliente.Location = New System.Drawing.Point(189, 106)
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.Size = New System.Drawing.Size(163, 21)
        Me.txtNombreCliente.TabIndex = 16
        Me.txtNombreCliente.Text = "Cliente"
        '
        'btnBuscarCliente
        '
        Me.btnBuscarCliente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBuscarCliente.Location = New System.Drawing.Point(358, 107)
        Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.btnBuscarCliente.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarCliente.TabIndex = 17
        Me.btnBuscarCliente.Text = "?"
        '
        'txtRfcCliente
        '
        Me.txtRfcCliente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtRfcCliente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtRfcCliente.Location = New System.Drawing.Point(189, 79)
        Me.txtRfcCliente.Name = "txtRfcCliente"
        Me.txtRfcCliente.Size = New System.Drawing.Size(100, 21)
        Me.txtRfcCliente.TabIndex = 15
        Me.txtRfcCliente.Text = "RFC"
        '
        'lblCliente
        '
        Me.lblCliente.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblCliente.Appearance = Appearance2
        Me.lblCliente.Location = New System.Drawing.Point(189, 55)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(100, 18)
        Me.lblCliente.TabIndex = 14
        Me.lblCliente.Text = "Cliente a Facturar"
        '
        'gridMercancia
        '
        Me.gridMercancia.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.gridMercancia.DataSource = Me.MCIACLIENTEBindingSource
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridMercancia.DisplayLayout.Appearance = Appearance5
        UltraGridColumn65.AutoEdit = False
        UltraGridColumn65.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn65.Header.VisiblePosition = 0
        UltraGridColumn65.Width = 52
        UltraGridColumn23.AutoEdit = False
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn23.Header.VisiblePosition = 1
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.AutoEdit = False
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        UltraGridColumn24.Header.VisiblePosition = 2
        UltraGridColumn24.Width = 122
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn65, UltraGridColumn23, UltraGridColumn24})
        Me.gridMercancia.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.gridMercancia.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridMercancia.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercancia.DisplayLayout.GroupByBox.Appearance = Appearance18
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercancia.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance19
        Me.gridMercancia.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance20.BackColor2 = System.Drawing.SystemColors.Control
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMercancia.DisplayLayout.GroupByBox.PromptAppearance = Appearance20
        Me.gridMercancia.DisplayLayout.MaxColScrollRegions = 1
        Me.gridMercancia.DisplayLayout.MaxRowScrollRegions = 1
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridMercancia.DisplayLayout.Override.ActiveCellAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.SystemColors.Highlight
        Appearance22.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridMercancia.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.gridMercancia.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridMercancia.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridMercancia.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridMercancia.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridMercancia.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Me.gridMercancia.DisplayLayout.Override.CardAreaAppearance = Appearance23
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Appearance24.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridMercancia.DisplayLayout.Override.CellAppearance = Appearance24
        Me.gridMercancia.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridMercancia.DisplayLayout.Override.CellPadding = 0
        Appearance25.BackColor = System.Drawing.SystemColors.Control
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMercancia.DisplayLayout.Override.GroupByRowAppearance = Appearance25
        Appearance26.TextHAlignAsString = "Left"
        Me.gridMercancia.DisplayLayout.Override.HeaderAppearance = Appearance26
        Me.gridMercancia.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridMercancia.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Me.gridMercancia.DisplayLayout.Override.RowAppearance = Appearance27
        Me.gridMercancia.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridMercancia.DisplayLayout.Override.TemplateAddRowAppearance = Appearance28
        Me.gridMercancia.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.gridMercancia.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridMercancia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridMercancia.Location = New System.Drawing.Point(9, 53)
        Me.gridMercancia.Name = "gridMercancia"
        Me.gridMercancia.Size = New System.Drawing.Size(174, 192)
        Me.gridMercancia.TabIndex = 2
        '
        'MCIACLIENTEBindingSource
        '
        Me.MCIACLIENTEBindingSource.DataMember = "MCIA_CLIENTE"
        Me.MCIACLIENTEBindingSource.DataSource = Me.DS_Auxiliar
        '
        'ulgrpEncabezado
        '
        Me.ulgrpEncabezado.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ulgrpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.ulgrpEncabezado.Controls.Add(Me.txtEstado)
        Me.ulgrpEncabezado.Controls.Add(Me.lblEstado)
        Me.ulgrpEncabezado.Controls.Add(Me.txtEmisor)
        Me.ulgrpEncabezado.Controls.Add(Me.lblEmisor)
        Me.ulgrpEncabezado.Controls.Add(Me.lblFecha)
        Me.ulgrpEncabezado.Controls.Add(Me.txtCodigo)
        Me.ulgrpEncabezado.Controls.Add(Me.lblCodigo)
        Me.ulgrpEncabezado.Location = New System.Drawing.Point(3, 48)
        Me.ulgrpEncabezado.Name = "ulgrpEncabezado"
        Me.ulgrpEncabezado.Size = New System.Drawing.Size(627, 71)
        Me.ulgrpEncabezado.TabIndex = 37
        Me.ulgrpEncabezado.Text = "Encabezado del Documento"
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(437, 16)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        '
        'txtEstado
        '
        Me.txtEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 41)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 3
        Me.txtEstado.Text = "Elaboracion"
        '
        'lblEstado
        '
        Me.lblEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblEstado.Location = New System.Drawing.Point(9, 41)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(52, 28)
        Me.lblEstado.TabIndex = 7
        Me.lblEstado.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(388, 41)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 4
        Me.txtEmisor.Text = "Emilio Sandoval"
        '
        'lblEmisor
        '
        Me.lblEmisor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmisor.Location = New System.Drawing.Point(346, 41)
        Me.lblEmisor.Name = "lblEmisor"
        Me.lblEmisor.Size = New System.Drawing.Size(100, 28)
        Me.lblEmisor.TabIndex = 5
        Me.lblEmisor.Text = "Emisor"
        '
        'lblFecha
        '
        Me.lblFecha.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFecha.Location = New System.Drawing.Point(346, 16)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(89, 28)
        Me.lblFecha.TabIndex = 2
        Me.lblFecha.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 16)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'lblCodigo
        '
        Me.lblCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCodigo.Location = New System.Drawing.Point(8, 16)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(53, 28)
        Me.lblCodigo.TabIndex = 0
        Me.lblCodigo.Text = "Codigo"
        '
        'chkTodos
        '
        Me.chkTodos.AutoSize = True
        Me.chkTodos.BackColor = System.Drawing.Color.Transparent
        Me.chkTodos.Location = New System.Drawing.Point(191, 31)
        Me.chkTodos.Name = "chkTodos"
        Me.chkTodos.Size = New System.Drawing.Size(210, 18)
        Me.chkTodos.TabIndex = 21
        Me.chkTodos.Text = "¿Toda la mercancia del mismo cliente?"
        Me.chkTodos.UseVisualStyleBackColor = False
        '
        'pagoRelacionCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(633, 385)
        Me.Controls.Add(Me.ulgrpCuerpo)
        Me.Controls.Add(Me.ulgrpEncabezado)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pagoRelacionCliente"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relación de Cliente -Mercancía"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.ulgrpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ulgrpCuerpo.ResumeLayout(False)
        Me.ulgrpCuerpo.PerformLayout()
        CType(Me.gridMercanciaCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCIACLIENTESELBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRfcCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCIACLIENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ulgrpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ulgrpEncabezado.ResumeLayout(False)
        Me.ulgrpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ulgrpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents gridMercanciaCliente As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnOperDerecha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOperIzquierda As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtNombreCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarCliente As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtRfcCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCliente As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents gridMercancia As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ulgrpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEstado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmisor As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFecha As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCodigo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents MCIACLIENTEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_Auxiliar As VALMELIX.DS_Auxiliar
    Friend WithEvents MCIACLIENTESELBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chkTodos As System.Windows.Forms.CheckBox
End Class
