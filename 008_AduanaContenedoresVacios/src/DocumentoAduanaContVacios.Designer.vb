<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentoAduanaContVacios
    Inherits MdlGeneralesEX.DefaultForm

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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOS_CONTENEDOR", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPOCONT")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCTIPOCONT")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPOCONTM3")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCTIPOCONTM3")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TARA")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CAPACIDAD")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RV", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentoAduanaContVacios))
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO ")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraCombo1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.TIPOS_CONTENEDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Auxiliar1 = New AduanaContenedoresVacios.DS_Auxiliar
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.gridVacios = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.RVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbRecintos = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.RECINTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblRecinto = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtobservacionessupervisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCometariosRecinto = New Infragistics.Win.Misc.UltraLabel
        Me.txtReferenciaAduana = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtComentariosSolicitante = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblReferenciaAduana = New Infragistics.Win.Misc.UltraLabel
        Me.lblDescripcion = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UcArchivos1 = New MdlGeneralesEX.ucArchivos
        Me.GpoPeriodo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtNidDocEntrada = New System.Windows.Forms.TextBox
        Me.cmbTipoMovimiento = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnBuscarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.txtCodigoDocumentoEntrada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeFin = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeInicio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.lstCodigos = New System.Windows.Forms.ListView
        Me.codigo = New System.Windows.Forms.ColumnHeader
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOS_CONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.gridVacios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentariosSolicitante, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GpoPeriodo.SuspendLayout()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoDocumentoEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(805, 42)
        '
        'UltraCombo1
        '
        Me.UltraCombo1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.UltraCombo1.DataSource = Me.TIPOS_CONTENEDORBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo1.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Tipo de Contenedor"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 300
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.UltraCombo1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraCombo1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo1.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.UltraCombo1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo1.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.UltraCombo1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo1.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo1.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.UltraCombo1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo1.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo1.DisplayLayout.Override.CellAppearance = Appearance8
        Me.UltraCombo1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo1.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo1.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.UltraCombo1.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.UltraCombo1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo1.DisplayLayout.Override.RowAppearance = Appearance11
        Me.UltraCombo1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.UltraCombo1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo1.DisplayMember = "DESCTIPOCONTM3"
        Me.UltraCombo1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraCombo1.Location = New System.Drawing.Point(612, 21)
        Me.UltraCombo1.Name = "UltraCombo1"
        Me.UltraCombo1.Size = New System.Drawing.Size(100, 22)
        Me.UltraCombo1.TabIndex = 54
        Me.UltraCombo1.Text = "UltraCombo1"
        Me.UltraCombo1.ValueMember = "TIPOCONT"
        Me.UltraCombo1.Visible = False
        '
        'TIPOS_CONTENEDORBindingSource
        '
        Me.TIPOS_CONTENEDORBindingSource.DataMember = "TIPOS_CONTENEDOR"
        Me.TIPOS_CONTENEDORBindingSource.DataSource = Me.DS_Auxiliar1
        '
        'DS_Auxiliar1
        '
        Me.DS_Auxiliar1.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.gridVacios)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraCombo1)
        Me.UltraTabPageControl1.Controls.Add(Me.cmbRecintos)
        Me.UltraTabPageControl1.Controls.Add(Me.lblRecinto)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(75, 1)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(729, 370)
        '
        'gridVacios
        '
        Me.gridVacios.DataSource = Me.RVBindingSource
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridVacios.DisplayLayout.AddNewBox.Appearance = Appearance13
        Me.gridVacios.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance14.ImageBackgroundAlpha = CType(1, Infragistics.Win.Alpha)
        Appearance14.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance14.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridVacios.DisplayLayout.AddNewBox.ButtonAppearance = Appearance14
        Me.gridVacios.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridVacios.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Me.gridVacios.DisplayLayout.AddNewBox.Prompt = "Nuevo..."
        Appearance15.BackColor = System.Drawing.Color.White
        Me.gridVacios.DisplayLayout.Appearance = Appearance15
        Me.gridVacios.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn7.EditorControl = Me.UltraCombo1
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Width = 371
        UltraGridColumn8.Header.Caption = "Numero"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.MaxLength = 11
        UltraGridColumn8.Width = 308
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8})
        Appearance16.BackColor = System.Drawing.Color.LemonChiffon
        UltraGridBand2.Override.RowAlternateAppearance = Appearance16
        Me.gridVacios.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance17.FontData.Name = "Trebuchet MS"
        Appearance17.FontData.SizeInPoints = 9.0!
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.TextHAlignAsString = "Right"
        Me.gridVacios.DisplayLayout.CaptionAppearance = Appearance17
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Trebuchet MS"
        Appearance18.FontData.SizeInPoints = 10.0!
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance18.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance18.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridVacios.DisplayLayout.GroupByBox.Appearance = Appearance18
        Me.gridVacios.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridVacios.DisplayLayout.MaxColScrollRegions = 1
        Me.gridVacios.DisplayLayout.MaxRowScrollRegions = 1
        Me.gridVacios.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnBottom
        Me.gridVacios.DisplayLayout.Override.AllowColSizing = CType(1, Infragistics.Win.UltraWinGrid.AllowColSizing)
        Me.gridVacios.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridVacios.DisplayLayout.Override.AllowRowSummaries = CType(2, Infragistics.Win.UltraWinGrid.AllowRowSummaries)
        Me.gridVacios.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridVacios.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridVacios.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridVacios.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridVacios.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.gridVacios.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Transparent
        Appearance20.FontData.Name = "Verdana"
        Me.gridVacios.DisplayLayout.Override.CellAppearance = Appearance20
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridVacios.DisplayLayout.Override.CellButtonAppearance = Appearance21
        Me.gridVacios.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridVacios.DisplayLayout.Override.FilterCellAppearance = Appearance22
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance23.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridVacios.DisplayLayout.Override.FilterClearButtonAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance24.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Me.gridVacios.DisplayLayout.Override.FilterRowPromptAppearance = Appearance24
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Trebuchet MS"
        Appearance25.FontData.SizeInPoints = 10.0!
        Appearance25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance25.ImageBackgroundStyle = CType(3, Infragistics.Win.ImageBackgroundStyle)
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.gridVacios.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.gridVacios.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridVacios.DisplayLayout.Override.HeaderStyle = CType(3, Infragistics.Win.HeaderStyle)
        Appearance26.BorderColor = System.Drawing.Color.Transparent
        Me.gridVacios.DisplayLayout.Override.RowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Me.gridVacios.DisplayLayout.Override.RowSelectorAppearance = Appearance27
        Appearance28.BorderColor = System.Drawing.Color.Transparent
        Appearance28.ForeColor = System.Drawing.Color.Black
        Me.gridVacios.DisplayLayout.Override.SelectedCellAppearance = Appearance28
        Appearance29.BorderColor = System.Drawing.Color.Transparent
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance29.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance29.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridVacios.DisplayLayout.Override.SelectedRowAppearance = Appearance29
        Me.gridVacios.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance30
        Appearance31.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance31
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance32
        Appearance33.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance33
        Appearance34.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance34
        Me.gridVacios.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.gridVacios.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridVacios.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridVacios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridVacios.Location = New System.Drawing.Point(24, 49)
        Me.gridVacios.Name = "gridVacios"
        Me.gridVacios.Size = New System.Drawing.Size(700, 308)
        Me.gridVacios.TabIndex = 56
        Me.gridVacios.Text = "Relación de Vacios"
        Me.gridVacios.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'RVBindingSource
        '
        Me.RVBindingSource.DataMember = "RV"
        Me.RVBindingSource.DataSource = Me.DS_Auxiliar1
        '
        'cmbRecintos
        '
        Me.cmbRecintos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRecintos.DataSource = Me.RECINTOSBindingSource
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.Appearance = Appearance35
        Me.cmbRecintos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance36.ImageBackground = CType(resources.GetObject("Appearance36.ImageBackground"), System.Drawing.Image)
        Appearance36.ImageBackgroundAlpha = CType(1, Infragistics.Win.Alpha)
        Appearance36.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance36.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance36
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.BorderColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Appearance = Appearance37
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.Width = 350
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.cmbRecintos.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.cmbRecintos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance38.FontData.Name = "Trebuchet MS"
        Appearance38.FontData.SizeInPoints = 9.0!
        Appearance38.ForeColor = System.Drawing.Color.White
        Appearance38.TextHAlignAsString = "Right"
        Me.cmbRecintos.DisplayLayout.CaptionAppearance = Appearance38
        Me.cmbRecintos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Trebuchet MS"
        Appearance39.FontData.SizeInPoints = 10.0!
        Appearance39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance39.ImageBackground = CType(resources.GetObject("Appearance39.ImageBackground"), System.Drawing.Image)
        Appearance39.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance39.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.GroupByBox.Appearance = Appearance39
        Me.cmbRecintos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.CardAreaAppearance = Appearance40
        Appearance41.BorderColor = System.Drawing.Color.Transparent
        Appearance41.FontData.Name = "Verdana"
        Me.cmbRecintos.DisplayLayout.Override.CellAppearance = Appearance41
        Appearance42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance42.ImageBackground = CType(resources.GetObject("Appearance42.ImageBackground"), System.Drawing.Image)
        Appearance42.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance42.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.CellButtonAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.Override.FilterCellAppearance = Appearance43
        Appearance44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance44.ImageBackground = CType(resources.GetObject("Appearance44.ImageBackground"), System.Drawing.Image)
        Appearance44.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbRecintos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance45.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Me.cmbRecintos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance45
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance46.FontData.BoldAsString = "True"
        Appearance46.FontData.Name = "Trebuchet MS"
        Appearance46.FontData.SizeInPoints = 10.0!
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance46.ImageBackground = CType(resources.GetObject("Appearance46.ImageBackground"), System.Drawing.Image)
        Appearance46.ImageBackgroundStyle = CType(3, Infragistics.Win.ImageBackgroundStyle)
        Appearance46.TextHAlignAsString = "Left"
        Appearance46.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.cmbRecintos.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.cmbRecintos.DisplayLayout.Override.HeaderStyle = CType(3, Infragistics.Win.HeaderStyle)
        Appearance47.BorderColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.RowAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Override.RowSelectorAppearance = Appearance48
        Appearance49.BorderColor = System.Drawing.Color.Transparent
        Appearance49.ForeColor = System.Drawing.Color.Black
        Me.cmbRecintos.DisplayLayout.Override.SelectedCellAppearance = Appearance49
        Appearance50.BorderColor = System.Drawing.Color.Transparent
        Appearance50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance50.ImageBackground = CType(resources.GetObject("Appearance50.ImageBackground"), System.Drawing.Image)
        Appearance50.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance50.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.SelectedRowAppearance = Appearance50
        Appearance51.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance51.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.Appearance = Appearance51
        Appearance52.ImageBackground = CType(resources.GetObject("Appearance52.ImageBackground"), System.Drawing.Image)
        Appearance52.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook2.AppearanceHorizontal = Appearance52
        Appearance53.ImageBackground = CType(resources.GetObject("Appearance53.ImageBackground"), System.Drawing.Image)
        Appearance53.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance53.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.AppearanceVertical = Appearance53
        Appearance54.ImageBackground = CType(resources.GetObject("Appearance54.ImageBackground"), System.Drawing.Image)
        Appearance54.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook2.TrackAppearanceHorizontal = Appearance54
        Appearance55.ImageBackground = CType(resources.GetObject("Appearance55.ImageBackground"), System.Drawing.Image)
        Appearance55.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance55.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.TrackAppearanceVertical = Appearance55
        Me.cmbRecintos.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.cmbRecintos.DisplayMember = "RAZONSOCIAL"
        Me.cmbRecintos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRecintos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbRecintos.Location = New System.Drawing.Point(73, 21)
        Me.cmbRecintos.Name = "cmbRecintos"
        Me.cmbRecintos.Size = New System.Drawing.Size(274, 22)
        Me.cmbRecintos.TabIndex = 51
        Me.cmbRecintos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbRecintos.ValueMember = "NID"
        '
        'RECINTOSBindingSource
        '
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.RECINTOSBindingSource.DataSource = Me.DS_Auxiliar1
        '
        'lblRecinto
        '
        Appearance56.BackColorAlpha = CType(3, Infragistics.Win.Alpha)
        Me.lblRecinto.Appearance = Appearance56
        Me.lblRecinto.AutoSize = True
        Me.lblRecinto.Location = New System.Drawing.Point(24, 24)
        Me.lblRecinto.Name = "lblRecinto"
        Me.lblRecinto.Size = New System.Drawing.Size(43, 14)
        Me.lblRecinto.TabIndex = 50
        Me.lblRecinto.Text = "Recinto"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtobservacionessupervisor)
        Me.UltraTabPageControl2.Controls.Add(Me.lblCometariosRecinto)
        Me.UltraTabPageControl2.Controls.Add(Me.txtReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.txtComentariosSolicitante)
        Me.UltraTabPageControl2.Controls.Add(Me.lblReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.lblDescripcion)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(729, 370)
        '
        'txtobservacionessupervisor
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobservacionessupervisor.Appearance = Appearance57
        Me.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtobservacionessupervisor.Enabled = False
        Me.txtobservacionessupervisor.Location = New System.Drawing.Point(32, 257)
        Me.txtobservacionessupervisor.Multiline = True
        Me.txtobservacionessupervisor.Name = "txtobservacionessupervisor"
        Me.txtobservacionessupervisor.NullText = "No hay comentarios"
        Appearance58.AlphaLevel = CType(200, Short)
        Appearance58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance58.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtobservacionessupervisor.NullTextAppearance = Appearance58
        Me.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobservacionessupervisor.Size = New System.Drawing.Size(496, 78)
        Me.txtobservacionessupervisor.TabIndex = 45
        '
        'lblCometariosRecinto
        '
        Appearance59.BackColorAlpha = CType(3, Infragistics.Win.Alpha)
        Me.lblCometariosRecinto.Appearance = Appearance59
        Me.lblCometariosRecinto.AutoSize = True
        Me.lblCometariosRecinto.Location = New System.Drawing.Point(31, 241)
        Me.lblCometariosRecinto.Name = "lblCometariosRecinto"
        Me.lblCometariosRecinto.Size = New System.Drawing.Size(126, 14)
        Me.lblCometariosRecinto.TabIndex = 46
        Me.lblCometariosRecinto.Text = "Comentarios de Recinto"
        '
        'txtReferenciaAduana
        '
        Appearance60.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtReferenciaAduana.Appearance = Appearance60
        Me.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtReferenciaAduana.Enabled = False
        Me.txtReferenciaAduana.Location = New System.Drawing.Point(33, 153)
        Me.txtReferenciaAduana.Multiline = True
        Me.txtReferenciaAduana.Name = "txtReferenciaAduana"
        Me.txtReferenciaAduana.NullText = "No hay comentarios"
        Appearance61.AlphaLevel = CType(200, Short)
        Appearance61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance61.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReferenciaAduana.NullTextAppearance = Appearance61
        Me.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferenciaAduana.Size = New System.Drawing.Size(496, 78)
        Me.txtReferenciaAduana.TabIndex = 14
        '
        'txtComentariosSolicitante
        '
        Appearance62.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtComentariosSolicitante.Appearance = Appearance62
        Me.txtComentariosSolicitante.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentariosSolicitante.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComentariosSolicitante.Enabled = False
        Me.txtComentariosSolicitante.Location = New System.Drawing.Point(34, 49)
        Me.txtComentariosSolicitante.Multiline = True
        Me.txtComentariosSolicitante.Name = "txtComentariosSolicitante"
        Me.txtComentariosSolicitante.NullText = "No hay comentarios"
        Appearance63.AlphaLevel = CType(200, Short)
        Appearance63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance63.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtComentariosSolicitante.NullTextAppearance = Appearance63
        Me.txtComentariosSolicitante.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentariosSolicitante.Size = New System.Drawing.Size(496, 78)
        Me.txtComentariosSolicitante.TabIndex = 15
        '
        'lblReferenciaAduana
        '
        Appearance64.BackColorAlpha = CType(3, Infragistics.Win.Alpha)
        Me.lblReferenciaAduana.Appearance = Appearance64
        Me.lblReferenciaAduana.AutoSize = True
        Me.lblReferenciaAduana.Location = New System.Drawing.Point(32, 136)
        Me.lblReferenciaAduana.Name = "lblReferenciaAduana"
        Me.lblReferenciaAduana.Size = New System.Drawing.Size(111, 14)
        Me.lblReferenciaAduana.TabIndex = 34
        Me.lblReferenciaAduana.Text = "Comentarios Aduana"
        '
        'lblDescripcion
        '
        Appearance65.BackColorAlpha = CType(3, Infragistics.Win.Alpha)
        Me.lblDescripcion.Appearance = Appearance65
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(33, 33)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(124, 14)
        Me.lblDescripcion.TabIndex = 25
        Me.lblDescripcion.Text = "Comentarios Solicitante"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UcArchivos1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(729, 370)
        '
        'UcArchivos1
        '
        Me.UcArchivos1.BackColor = System.Drawing.Color.Transparent
        Me.UcArchivos1.Location = New System.Drawing.Point(24, 12)
        Me.UcArchivos1.Name = "UcArchivos1"
        Me.UcArchivos1.Size = New System.Drawing.Size(564, 327)
        Me.UcArchivos1.TabIndex = 38
        '
        'GpoPeriodo
        '
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.GpoPeriodo.Appearance = Appearance66
        Me.GpoPeriodo.Controls.Add(Me.txtNidDocEntrada)
        Me.GpoPeriodo.Controls.Add(Me.cmbTipoMovimiento)
        Me.GpoPeriodo.Controls.Add(Me.btnBuscarDocumento)
        Me.GpoPeriodo.Controls.Add(Me.txtCodigoDocumentoEntrada)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel11)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel9)
        Me.GpoPeriodo.Controls.Add(Me.dtpFechaDeFin)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel8)
        Me.GpoPeriodo.Controls.Add(Me.dtpFechaDeInicio)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel10)
        Me.GpoPeriodo.Location = New System.Drawing.Point(494, 44)
        Me.GpoPeriodo.Name = "GpoPeriodo"
        Me.GpoPeriodo.Size = New System.Drawing.Size(305, 101)
        Me.GpoPeriodo.TabIndex = 44
        Me.GpoPeriodo.Text = "Tipo de Solicitud y Vigencia"
        '
        'txtNidDocEntrada
        '
        Me.txtNidDocEntrada.Location = New System.Drawing.Point(81, 72)
        Me.txtNidDocEntrada.Name = "txtNidDocEntrada"
        Me.txtNidDocEntrada.Size = New System.Drawing.Size(36, 20)
        Me.txtNidDocEntrada.TabIndex = 81
        Me.txtNidDocEntrada.Visible = False
        '
        'cmbTipoMovimiento
        '
        Me.cmbTipoMovimiento.AutoComplete = True
        Me.cmbTipoMovimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoMovimiento.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem1.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem1.DisplayText = "Entrada"
        Me.cmbTipoMovimiento.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1})
        Me.cmbTipoMovimiento.LimitToList = True
        Me.cmbTipoMovimiento.Location = New System.Drawing.Point(81, 44)
        Me.cmbTipoMovimiento.Name = "cmbTipoMovimiento"
        Me.cmbTipoMovimiento.ShowOverflowIndicator = True
        Me.cmbTipoMovimiento.Size = New System.Drawing.Size(179, 21)
        Me.cmbTipoMovimiento.TabIndex = 80
        '
        'btnBuscarDocumento
        '
        Me.btnBuscarDocumento.ButtonStyle = CType(10, Infragistics.Win.UIElementButtonStyle)
        Me.btnBuscarDocumento.Location = New System.Drawing.Point(265, 67)
        Me.btnBuscarDocumento.Name = "btnBuscarDocumento"
        Me.btnBuscarDocumento.Size = New System.Drawing.Size(28, 25)
        Me.btnBuscarDocumento.TabIndex = 40
        Me.btnBuscarDocumento.Text = "?"
        Me.btnBuscarDocumento.Visible = False
        '
        'txtCodigoDocumentoEntrada
        '
        Appearance67.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtCodigoDocumentoEntrada.Appearance = Appearance67
        Me.txtCodigoDocumentoEntrada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigoDocumentoEntrada.Enabled = False
        Me.txtCodigoDocumentoEntrada.Location = New System.Drawing.Point(81, 70)
        Me.txtCodigoDocumentoEntrada.Name = "txtCodigoDocumentoEntrada"
        Me.txtCodigoDocumentoEntrada.ReadOnly = True
        Me.txtCodigoDocumentoEntrada.Size = New System.Drawing.Size(179, 21)
        Me.txtCodigoDocumentoEntrada.TabIndex = 27
        Me.txtCodigoDocumentoEntrada.Visible = False
        '
        'UltraLabel11
        '
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(6, 74)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(77, 14)
        Me.UltraLabel11.TabIndex = 79
        Me.UltraLabel11.Text = "Docto.Entrada"
        Me.UltraLabel11.Visible = False
        '
        'UltraLabel9
        '
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(6, 49)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(68, 14)
        Me.UltraLabel9.TabIndex = 78
        Me.UltraLabel9.Text = "Tipo Tramite"
        '
        'dtpFechaDeFin
        '
        Me.dtpFechaDeFin.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeFin.Enabled = False
        Me.dtpFechaDeFin.Location = New System.Drawing.Point(204, 18)
        Me.dtpFechaDeFin.Name = "dtpFechaDeFin"
        Me.dtpFechaDeFin.Size = New System.Drawing.Size(88, 21)
        Me.dtpFechaDeFin.TabIndex = 11
        Me.dtpFechaDeFin.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel8
        '
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(181, 23)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(13, 14)
        Me.UltraLabel8.TabIndex = 10
        Me.UltraLabel8.Text = "al "
        '
        'dtpFechaDeInicio
        '
        Me.dtpFechaDeInicio.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeInicio.Enabled = False
        Me.dtpFechaDeInicio.Location = New System.Drawing.Point(81, 18)
        Me.dtpFechaDeInicio.Name = "dtpFechaDeInicio"
        Me.dtpFechaDeInicio.Size = New System.Drawing.Size(88, 21)
        Me.dtpFechaDeInicio.TabIndex = 9
        Me.dtpFechaDeInicio.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel10
        '
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(6, 23)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(66, 14)
        Me.UltraLabel10.TabIndex = 2
        Me.UltraLabel10.Text = "Vigencia del "
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.lstCodigos)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(1, 46)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(487, 78)
        Me.grpEncabezado.TabIndex = 43
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(45, 22)
        Me.lstCodigos.TabIndex = 26
        Me.lstCodigos.UseCompatibleStateImageBehavior = False
        Me.lstCodigos.Visible = False
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.ReadOnly = True
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 9
        Me.dtpFechaDeCreacion.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 8
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(9, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 25)
        Me.UltraLabel26.TabIndex = 7
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 6
        Me.txtEmisor.Text = "Luis Herrera"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(227, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel27.TabIndex = 5
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(227, 25)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(89, 25)
        Me.UltraLabel28.TabIndex = 2
        Me.UltraLabel28.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.ReadOnly = True
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(8, 25)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "Codigo"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 149)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl1.Size = New System.Drawing.Size(805, 372)
        Me.UltraTabControl1.TabIndex = 45
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Detalle"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Seguimiento"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Archivos"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.UltraTabControl1.ViewStyle = CType(4, Infragistics.Win.UltraWinTabControl.ViewStyle)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(729, 370)
        '
        'DocumentoAduanaContVacios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(805, 521)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.GpoPeriodo)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Name = "DocumentoAduanaContVacios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tràmite de Ingreso de Contenedores Vacios en Tercer Turno"
        Me.Controls.SetChildIndex(Me.BarraSuperior1, 0)
        Me.Controls.SetChildIndex(Me.grpEncabezado, 0)
        Me.Controls.SetChildIndex(Me.GpoPeriodo, 0)
        Me.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOS_CONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.gridVacios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentariosSolicitante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GpoPeriodo.ResumeLayout(False)
        Me.GpoPeriodo.PerformLayout()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoDocumentoEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GpoPeriodo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents cmbTipoMovimiento As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeFin As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeInicio As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lstCodigos As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents cmbRecintos As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblRecinto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtobservacionessupervisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCometariosRecinto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtReferenciaAduana As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtComentariosSolicitante As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblReferenciaAduana As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDescripcion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UcArchivos1 As MdlGeneralesEX.ucArchivos
    Friend WithEvents RECINTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_Auxiliar1 As AduanaContenedoresVacios.DS_Auxiliar
    Friend WithEvents TIPOS_CONTENEDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraCombo1 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents RVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gridVacios As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtNidDocEntrada As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscarDocumento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtCodigoDocumentoEntrada As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
End Class
