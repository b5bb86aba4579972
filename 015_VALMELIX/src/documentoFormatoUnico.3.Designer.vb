Partial Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoFormatoUnico))
        Dim ColScrollRegion1 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(824)
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool55 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si marca esta opción, se cargara el documento que previamente guardo como Docume" & _
                "nto Base o Documento Plantilla", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim InfoTool56 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si marca esta opción, este Aviso de Arribo se creará como Plantilla de Docume" & _
                "nto y cuando lo desee puede crear Aviso de Arribo a partir de este Documento Pla" & _
                "ntilla", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Crear Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool39 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Deshacer cambios", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool40 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Copiar Documento, utilice para no escribir todo nuevamente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool41 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento adelante", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool42 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento atrás", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool43 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Autoasignar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool37 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Incidencias del Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool38 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rechazar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Imprimir Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Firmar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool36 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Numero de Credenciales o Pases Entregados", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InfoTool34 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Observaciones Generales, por ejemplo Si no anexa la credencial o el pase explique" & _
                " porque", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AREA_ACCESO", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Me.gridArchivos.DisplayLayout.ColScrollRegions.Add(ColScrollRegion1)
        Me.gridArchivos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance96.FontData.BoldAsString = "True"
        Appearance96.FontData.Name = "Trebuchet MS"
        Appearance96.FontData.SizeInPoints = 10.0!
        Appearance96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance96.ImageBackground = CType(resources.GetObject("Appearance96.ImageBackground"), System.Drawing.Image)
        Appearance96.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance96.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.GroupByBox.Appearance = Appearance96
        Me.gridArchivos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.MaxColScrollRegions = 1
        Me.gridArchivos.DisplayLayout.MaxRowScrollRegions = 1
        Me.gridArchivos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridArchivos.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.gridArchivos.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.WithinBand
        Me.gridArchivos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridArchivos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridArchivos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridArchivos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Appearance97.BackColor = System.Drawing.Color.Transparent
        Me.gridArchivos.DisplayLayout.Override.CardAreaAppearance = Appearance97
        Appearance98.BorderColor = System.Drawing.Color.Transparent
        Appearance98.FontData.Name = "Verdana"
        Me.gridArchivos.DisplayLayout.Override.CellAppearance = Appearance98
        Appearance99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance99.ImageBackground = CType(resources.GetObject("Appearance99.ImageBackground"), System.Drawing.Image)
        Appearance99.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance99.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.Override.CellButtonAppearance = Appearance99
        Me.gridArchivos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance100.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridArchivos.DisplayLayout.Override.FilterCellAppearance = Appearance100
        Appearance101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance101.ImageBackground = CType(resources.GetObject("Appearance101.ImageBackground"), System.Drawing.Image)
        Appearance101.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridArchivos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance101
        Appearance102.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance102.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridArchivos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance102
        Appearance103.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance103.FontData.BoldAsString = "True"
        Appearance103.FontData.Name = "Trebuchet MS"
        Appearance103.FontData.SizeInPoints = 10.0!
        Appearance103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance103.ImageBackground = CType(resources.GetObject("Appearance103.ImageBackground"), System.Drawing.Image)
        Appearance103.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance103.TextHAlignAsString = "Left"
        Appearance103.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.gridArchivos.DisplayLayout.Override.HeaderAppearance = Appearance103
        Me.gridArchivos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridArchivos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance104.BorderColor = System.Drawing.Color.Transparent
        Me.gridArchivos.DisplayLayout.Override.RowAppearance = Appearance104
        Appearance105.BackColor = System.Drawing.Color.White
        Me.gridArchivos.DisplayLayout.Override.RowSelectorAppearance = Appearance105
        Appearance106.BorderColor = System.Drawing.Color.Transparent
        Appearance106.ForeColor = System.Drawing.Color.Black
        Me.gridArchivos.DisplayLayout.Override.SelectedCellAppearance = Appearance106
        Appearance107.BorderColor = System.Drawing.Color.Transparent
        Appearance107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance107.ImageBackground = CType(resources.GetObject("Appearance107.ImageBackground"), System.Drawing.Image)
        Appearance107.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance107.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.Override.SelectedRowAppearance = Appearance107
        Appearance108.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance108.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook1.Appearance = Appearance108
        Appearance109.ImageBackground = CType(resources.GetObject("Appearance109.ImageBackground"), System.Drawing.Image)
        Appearance109.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        UltraScrollBarLook1.AppearanceHorizontal = Appearance109
        Appearance110.ImageBackground = CType(resources.GetObject("Appearance110.ImageBackground"), System.Drawing.Image)
        Appearance110.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance110.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook1.AppearanceVertical = Appearance110
        Appearance111.ImageBackground = CType(resources.GetObject("Appearance111.ImageBackground"), System.Drawing.Image)
        Appearance111.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        UltraScrollBarLook1.TrackAppearanceHorizontal = Appearance111
        Appearance112.ImageBackground = CType(resources.GetObject("Appearance112.ImageBackground"), System.Drawing.Image)
        Appearance112.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance112.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook1.TrackAppearanceVertical = Appearance112

        Me.gridArchivos.DisplayLayout.ScrollBarLook = UltraScrollBarLook1
        Me.gridArchivos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridArchivos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridArchivos.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridArchivos.Location = New System.Drawing.Point(39, 3)
        Me.gridArchivos.Name = "gridArchivos"
        Me.gridArchivos.Size = New System.Drawing.Size(833, 156)
        Me.gridArchivos.TabIndex = 38
        Me.gridArchivos.Text = "Relación de Archivos Anexos"
        Me.gridArchivos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ARCHIVOSBindingSource
        '
        Me.ARCHIVOSBindingSource.DataMember = "ARCHIVOS"
        Me.ARCHIVOSBindingSource.DataSource = Me.DS_AuxDoctoFormatoUnico
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.pdfCtrlCode)
        Me.grpEncabezado.Controls.Add(Me.chkAbrirPlantilla)
        Me.grpEncabezado.Controls.Add(Me.chkGuardarPlantilla)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.lblEstado)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.lblEmisor)
        Me.grpEncabezado.Controls.Add(Me.lblFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.lblCodigo)
        Me.grpEncabezado.Location = New System.Drawing.Point(4, 43)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(891, 59)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'pdfCtrlCode
        '
        Me.pdfCtrlCode.AlignH = Barcodes.PDF417.HorizontalAlignment.Near
        Me.pdfCtrlCode.AlignV = Barcodes.PDF417.VerticalAlignment.Center
        Me.pdfCtrlCode.CompactionMode = Barcodes.PDF417.CompactionModes.[Default]
        Me.pdfCtrlCode.CompactPDF = False
        Me.pdfCtrlCode.DataColumns = 3
        Me.pdfCtrlCode.DataRows = 0
        Me.pdfCtrlCode.DataToEncode = "1234567"
        Me.pdfCtrlCode.ErrorCorrectionLevel = Barcodes.PDF417.ErrorCorrectionLevels.Level4
        Me.pdfCtrlCode.FreezeEncode = False
        Me.pdfCtrlCode.JPEGQuality = 100
        Me.pdfCtrlCode.Location = New System.Drawing.Point(219, 13)
        Me.pdfCtrlCode.MacroPDF = False
        Me.pdfCtrlCode.MacroPDFAddressee = ""
        Me.pdfCtrlCode.MacroPDFChecksum = -1
        Me.pdfCtrlCode.MacroPDFFileID = "#001"
        Me.pdfCtrlCode.MacroPDFFileName = ""
        Me.pdfCtrlCode.MacroPDFFileSize = -1
        Me.pdfCtrlCode.MacroPDFSegmentCount = 2
        Me.pdfCtrlCode.MacroPDFSegmentIdx = 1
        Me.pdfCtrlCode.MacroPDFSender = ""
        Me.pdfCtrlCode.MacroPDFTimeStamp = ""
        Me.pdfCtrlCode.Name = "pdfCtrlCode"
        Me.pdfCtrlCode.Orientation = Barcodes.PDF417.Orientations.Up
        Me.pdfCtrlCode.QuietZone = True
        Me.pdfCtrlCode.Size = New System.Drawing.Size(124, 33)
        Me.pdfCtrlCode.TabIndex = 8
        Me.pdfCtrlCode.Transparent = False
        Me.pdfCtrlCode.Visible = False
        Me.pdfCtrlCode.Y2XRatio = 4.0R
        '
        'chkAbrirPlantilla
        '
        Me.chkAbrirPlantilla.AutoSize = True
        Me.chkAbrirPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.chkAbrirPlantilla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAbrirPlantilla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAbrirPlantilla.Location = New System.Drawing.Point(691, 34)
        Me.chkAbrirPlantilla.Name = "chkAbrirPlantilla"
        Me.chkAbrirPlantilla.Size = New System.Drawing.Size(158, 18)
        Me.chkAbrirPlantilla.TabIndex = 5
        Me.chkAbrirPlantilla.Text = "¿Deseas ocupar la Plantilla?"
        Me.chkAbrirPlantilla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InfoTool55.ToolTipText = "Si marca esta opción, se cargara el documento que previamente guardo como Docume" & _
            "nto Base o Documento Plantilla"
        Me.toolTipGeneral.SetUltraToolTip(Me.chkAbrirPlantilla, InfoTool55)
        Me.chkAbrirPlantilla.UseVisualStyleBackColor = False
        '
        'chkGuardarPlantilla
        '
        Me.chkGuardarPlantilla.AutoSize = True
        Me.chkGuardarPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.chkGuardarPlantilla.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGuardarPlantilla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkGuardarPlantilla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkGuardarPlantilla.Location = New System.Drawing.Point(679, 13)
        Me.chkGuardarPlantilla.Name = "chkGuardarPlantilla"
        Me.chkGuardarPlantilla.Size = New System.Drawing.Size(188, 18)
        Me.chkGuardarPlantilla.TabIndex = 4
        Me.chkGuardarPlantilla.Text = "¿Deseas guardarlo como Plantilla?"
        Me.chkGuardarPlantilla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InfoTool56.ToolTipText = "Si marca esta opción, este Aviso de Arribo se creará como Plantilla de Docume" & _
            "nto y cuando lo desee puede crear Aviso de Arribo a partir de este Documento Pla" & _
            "ntilla"
        Me.toolTipGeneral.SetUltraToolTip(Me.chkGuardarPlantilla, InfoTool56)
        Me.chkGuardarPlantilla.UseVisualStyleBackColor = False
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DateTime = New Date(2011, 2, 22, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(427, 13)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(154, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        Me.dtpFechaDeCreacion.Value = New Date(2011, 2, 22, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 35)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 1
        Me.txtEstado.Text = "Elaboracion"
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(9, 40)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(42, 16)
        Me.lblEstado.TabIndex = 7
        Me.lblEstado.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(427, 35)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(224, 21)
        Me.txtEmisor.TabIndex = 3
        Me.txtEmisor.Text = "Juan Perez"
        '
        'lblEmisor
        '
        Me.lblEmisor.Location = New System.Drawing.Point(336, 40)
        Me.lblEmisor.Name = "lblEmisor"
        Me.lblEmisor.Size = New System.Drawing.Size(55, 16)
        Me.lblEmisor.TabIndex = 5
        Me.lblEmisor.Text = "Emisor"
        '
        'lblFechaDeCreacion
        '
        Me.lblFechaDeCreacion.Location = New System.Drawing.Point(336, 18)
        Me.lblFechaDeCreacion.Name = "lblFechaDeCreacion"
        Me.lblFechaDeCreacion.Size = New System.Drawing.Size(85, 16)
        Me.lblFechaDeCreacion.TabIndex = 2
        Me.lblFechaDeCreacion.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 13)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'lblCodigo
        '
        Me.lblCodigo.Location = New System.Drawing.Point(8, 18)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(43, 16)
        Me.lblCodigo.TabIndex = 0
        Me.lblCodigo.Text = "Codigo"
        '
        'grpCuerpoInfo2
        '
        Me.grpCuerpoInfo2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpoInfo2.Controls.Add(Me.grpCuerpoDeColecciones)
        Me.grpCuerpoInfo2.Location = New System.Drawing.Point(3, 279)
        Me.grpCuerpoInfo2.Name = "grpCuerpoInfo2"
        Me.grpCuerpoInfo2.Size = New System.Drawing.Size(890, 231)
        Me.grpCuerpoInfo2.TabIndex = 3
        Me.grpCuerpoInfo2.Text = "Apartados"
        Me.grpCuerpoInfo2.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'grpCuerpoDeColecciones
        '
        Me.grpCuerpoDeColecciones.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.grpCuerpoDeColecciones.Controls.Add(Me.utabPersonal)
        Me.grpCuerpoDeColecciones.Controls.Add(Me.utabVehiculos)
        Me.grpCuerpoDeColecciones.Controls.Add(Me.utabAnexos)
        Me.grpCuerpoDeColecciones.Location = New System.Drawing.Point(0, 19)
        Me.grpCuerpoDeColecciones.Name = "grpCuerpoDeColecciones"
        Me.grpCuerpoDeColecciones.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.grpCuerpoDeColecciones.Size = New System.Drawing.Size(881, 206)
        Me.grpCuerpoDeColecciones.TabIndex = 20
        UltraTab6.Key = "Personal"
        UltraTab6.TabPage = Me.utabPersonal
        UltraTab6.Text = "Apartado Acceso a Personal"
        UltraTab7.Key = "Vehiculos"
        UltraTab7.TabPage = Me.utabVehiculos
        UltraTab7.Text = "Apartado Acceso a Vehiculos"
        UltraTab8.Key = "Archivos"
        UltraTab8.TabPage = Me.utabAnexos
        UltraTab8.Text = "Apartado Anexos - Archivos"
        UltraTab8.Visible = False
        Me.grpCuerpoDeColecciones.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab6, UltraTab7, UltraTab8})
        Me.grpCuerpoDeColecciones.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(879, 183)
        '
        'tlbarBtnNuevo
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance19.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance19.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance19.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance19.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance19
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnNuevo.TabIndex = 0
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance23.BackColor2 = System.Drawing.Color.White
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        InfoTool4.Appearance = Appearance23
        InfoTool4.ToolTipText = "Crear Documento"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnNuevo, InfoTool4)
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance24.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance24.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance24
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(43, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        InfoTool5.ToolTipText = "Guardar Documento"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnGrabar, InfoTool5)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'grpBarraDeBotones
        '
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance60
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.VistaInline
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDesHacer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCopiarDocumento)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIzq)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIncidencias)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAprobar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(897, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnDesHacer
        '
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance61.ImageBackground = My.Resources.Resources.actualizar32
        Appearance61.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnDesHacer.Appearance = Appearance61
        Me.tlbarBtnDesHacer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnDesHacer.Enabled = False
        Me.tlbarBtnDesHacer.Location = New System.Drawing.Point(323, 5)
        Me.tlbarBtnDesHacer.Name = "tlbarBtnDesHacer"
        Me.tlbarBtnDesHacer.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnDesHacer.TabIndex = 45
        InfoTool39.ToolTipText = "Deshacer cambios"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnDesHacer, InfoTool39)
        Me.tlbarBtnDesHacer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCopiarDocumento
        '
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance62.ImageBackground = My.Resources.Resources.editcopy
        Appearance62.ImageBackgroundDisabled = My.Resources.Resources.editcopyDisable
        Me.tlbarBtnCopiarDocumento.Appearance = Appearance62
        Me.tlbarBtnCopiarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnCopiarDocumento.Location = New System.Drawing.Point(283, 5)
        Me.tlbarBtnCopiarDocumento.Name = "tlbarBtnCopiarDocumento"
        Me.tlbarBtnCopiarDocumento.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnCopiarDocumento.TabIndex = 42
        InfoTool40.ToolTipText = "Copiar Documento, utilice para no escribir todo nuevamente"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnCopiarDocumento, InfoTool40)
        Me.tlbarBtnCopiarDocumento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnDer
        '
        Appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance63.ImageBackground = My.Resources.Resources.arrow_right
        Appearance63.ImageBackgroundDisabled = My.Resources.Resources.arrow_rightDisable
        Me.tlbarBtnDer.Appearance = Appearance63
        Me.tlbarBtnDer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnDer.Location = New System.Drawing.Point(411, 12)
        Me.tlbarBtnDer.Name = "tlbarBtnDer"
        Me.tlbarBtnDer.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnDer.TabIndex = 40
        InfoTool41.ToolTipText = "Un documento adelante"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnDer, InfoTool41)
        Me.tlbarBtnDer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIzq
        '
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance64.ImageBackground = My.Resources.Resources.arrow_left
        Appearance64.ImageBackgroundDisabled = My.Resources.Resources.arrow_leftDisable
        Me.tlbarBtnIzq.Appearance = Appearance64
        Me.tlbarBtnIzq.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnIzq.Location = New System.Drawing.Point(389, 12)
        Me.tlbarBtnIzq.Name = "tlbarBtnIzq"
        Me.tlbarBtnIzq.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnIzq.TabIndex = 39
        InfoTool42.ToolTipText = "Un documento atrás"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnIzq, InfoTool42)
        Me.tlbarBtnIzq.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAutoasignar
        '
        Appearance65.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance65.ImageBackground = My.Resources.Resources.AutoAsignado32
        Appearance65.ImageBackgroundDisabled = My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = Appearance65
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(243, 5)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 35
        InfoTool43.ToolTipText = "Autoasignar Documento"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnAutoasignar, InfoTool43)
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance66.ImageBackground = My.Resources.Resources.lists32
        Appearance66.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance66
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(203, 5)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        InfoTool37.ToolTipText = "Incidencias del Documento"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnIncidencias, InfoTool37)
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRechazar
        '
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance67.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance67.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance67
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(163, 5)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnRechazar.TabIndex = 31
        InfoTool38.ToolTipText = "Rechazar Documento"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnRechazar, InfoTool38)
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance68.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance68
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(847, 3)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        InfoTool7.ToolTipText = "Cerrar/Salir"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, InfoTool7)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance69.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance69.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance69
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(83, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        InfoTool8.ToolTipText = "Imprimir Documento"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, InfoTool8)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAprobar
        '
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance70.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance70.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance70
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(123, 5)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        InfoTool9.ToolTipText = "Firmar Documento"
        Me.toolTipGeneral.SetUltraToolTip(Me.tlbarBtnAprobar, InfoTool9)
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'toolTipGeneral
        '
        Me.toolTipGeneral.ContainingControl = Me
        '
        'txtCantidadEntregada
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Beige
        Appearance35.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtCantidadEntregada.Appearance = Appearance35
        Me.txtCantidadEntregada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCantidadEntregada.Location = New System.Drawing.Point(89, 18)
        Me.txtCantidadEntregada.MaskInput = "nnnn"
        Me.txtCantidadEntregada.MaxValue = 9999
        Me.txtCantidadEntregada.MinValue = 0
        Me.txtCantidadEntregada.Name = "txtCantidadEntregada"
        Me.txtCantidadEntregada.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCantidadEntregada.Size = New System.Drawing.Size(47, 21)
        Me.txtCantidadEntregada.TabIndex = 1
        Me.txtCantidadEntregada.Tag = ""
        InfoTool36.ToolTipText = "Numero de Credenciales o Pases Entregados"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtCantidadEntregada, InfoTool36)
        '
        'txtObservacionesGenerales
        '
        Appearance37.BackColorDisabled = System.Drawing.Color.Beige
        Appearance37.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtObservacionesGenerales.Appearance = Appearance37
        Me.txtObservacionesGenerales.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservacionesGenerales.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtObservacionesGenerales.Location = New System.Drawing.Point(130, 135)
        Me.txtObservacionesGenerales.MaxLength = 250
        Me.txtObservacionesGenerales.Multiline = True
        Me.txtObservacionesGenerales.Name = "txtObservacionesGenerales"
        Me.txtObservacionesGenerales.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacionesGenerales.Size = New System.Drawing.Size(746, 24)
        Me.txtObservacionesGenerales.TabIndex = 6
        Me.txtObservacionesGenerales.Tag = ""
        Me.txtObservacionesGenerales.Text = "OBSERVACIONES GENERALES"
        InfoTool34.ToolTipText = "Observaciones Generales, por ejemplo Si no anexa la credencial o el pase explique" & _
            " porque"
        Me.toolTipGeneral.SetUltraToolTip(Me.txtObservacionesGenerales, InfoTool34)
        '
        'cmbAreaQueVisita
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Beige
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.cmbAreaQueVisita.Appearance = Appearance13
        Me.cmbAreaQueVisita.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbAreaQueVisita.DataSource = Me.AREAACCESOBindingSource
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbAreaQueVisita.DisplayLayout.Appearance = Appearance2
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn18.Width = 180
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn19.Hidden = True
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.cmbAreaQueVisita.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.cmbAreaQueVisita.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
    End Sub

End Class
