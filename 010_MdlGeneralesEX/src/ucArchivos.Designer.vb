<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucArchivos
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucArchivos))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ARCHIVOS", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CODIGO")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARCHIVO")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LONGITUD")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CONSTANCIAEXPEDIENTE")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRANSPORTE")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PREALTA")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LOCAL")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.btnBorrarArchivos = New Infragistics.Win.Misc.UltraButton
        Me.btnLocalizarArchivo = New Infragistics.Win.Misc.UltraButton
        Me.txtArchivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblArchivo = New Infragistics.Win.Misc.UltraLabel
        Me.odlgTextFile = New System.Windows.Forms.OpenFileDialog
        Me.gridArchivos = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ARCHIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Auxiliar = New MdlGeneralesEX.archivos
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel10
        '
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UltraLabel10.Appearance = Appearance1
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(3, 2)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(99, 14)
        Me.UltraLabel10.TabIndex = 67
        Me.UltraLabel10.Text = "Archivos Adjuntos"
        '
        'btnBorrarArchivos
        '
        Appearance20.Image = My.Resources.Resources.boton_quitar_16
        Me.btnBorrarArchivos.Appearance = Appearance20
        Me.btnBorrarArchivos.Location = New System.Drawing.Point(3, 27)
        Me.btnBorrarArchivos.Name = "btnBorrarArchivos"
        Me.btnBorrarArchivos.Size = New System.Drawing.Size(28, 26)
        Me.btnBorrarArchivos.TabIndex = 65
        '
        'btnLocalizarArchivo
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Appearance6.Image = My.Resources.Resources.boton_agregar_16
        Me.btnLocalizarArchivo.Appearance = Appearance6
        Me.btnLocalizarArchivo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnLocalizarArchivo.Location = New System.Drawing.Point(35, 27)
        Me.btnLocalizarArchivo.Name = "btnLocalizarArchivo"
        Me.btnLocalizarArchivo.Size = New System.Drawing.Size(28, 26)
        Me.btnLocalizarArchivo.TabIndex = 64
        '
        'txtArchivo
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtArchivo.Appearance = Appearance16
        Me.txtArchivo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Custom
        Me.txtArchivo.Enabled = False
        Me.txtArchivo.Location = New System.Drawing.Point(114, 30)
        Me.txtArchivo.Name = "txtArchivo"
        Me.txtArchivo.ShowOverflowIndicator = True
        Me.txtArchivo.Size = New System.Drawing.Size(352, 21)
        Me.txtArchivo.TabIndex = 63
        Me.txtArchivo.Text = "Nombre de Archivo"
        '
        'lblArchivo
        '
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblArchivo.Appearance = Appearance2
        Me.lblArchivo.AutoSize = True
        Me.lblArchivo.Location = New System.Drawing.Point(68, 33)
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(42, 14)
        Me.lblArchivo.TabIndex = 62
        Me.lblArchivo.Text = "Archivo"
        '
        'gridArchivos
        '
        Me.gridArchivos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridArchivos.DataSource = Me.ARCHIVOSBindingSource
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridArchivos.DisplayLayout.AddNewBox.Appearance = Appearance5
        Me.gridArchivos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance7.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance7.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance7
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance4.BackColor = System.Drawing.Color.White
        Me.gridArchivos.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.Caption = "Nombre del Archivo"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 294
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.gridArchivos.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance9.FontData.Name = "Trebuchet MS"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.TextHAlignAsString = "Right"
        Me.gridArchivos.DisplayLayout.CaptionAppearance = Appearance9
        Me.gridArchivos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.gridArchivos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("gridArchivos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Trebuchet MS"
        Appearance10.FontData.SizeInPoints = 10.0!
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance10.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance10.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.GroupByBox.Appearance = Appearance10
        Me.gridArchivos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridArchivos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridArchivos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridArchivos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridArchivos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridArchivos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridArchivos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridArchivos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Me.gridArchivos.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Transparent
        Appearance12.FontData.Name = "Verdana"
        Me.gridArchivos.DisplayLayout.Override.CellAppearance = Appearance12
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance13.ImageBackground = CType(resources.GetObject("Appearance13.ImageBackground"), System.Drawing.Image)
        Appearance13.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance13.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.Override.CellButtonAppearance = Appearance13
        Me.gridArchivos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridArchivos.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridArchivos.DisplayLayout.Override.FilterCellAppearance = Appearance14
        Appearance15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance15.ImageBackground = CType(resources.GetObject("Appearance15.ImageBackground"), System.Drawing.Image)
        Appearance15.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridArchivos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance15
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.gridArchivos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance19
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Trebuchet MS"
        Appearance17.FontData.SizeInPoints = 10.0!
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance17.ImageBackground = CType(resources.GetObject("Appearance17.ImageBackground"), System.Drawing.Image)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridArchivos.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.gridArchivos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridArchivos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPExplorerBar
        Appearance8.BorderColor = System.Drawing.Color.Transparent
        Me.gridArchivos.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance18.BackColor = System.Drawing.Color.White
        Me.gridArchivos.DisplayLayout.Override.RowSelectorAppearance = Appearance18
        Appearance3.BorderColor = System.Drawing.Color.Transparent
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.gridArchivos.DisplayLayout.Override.SelectedCellAppearance = Appearance3
        Appearance21.BorderColor = System.Drawing.Color.Transparent
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.Override.SelectedRowAppearance = Appearance21
        Me.gridArchivos.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridArchivos.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridArchivos.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance22.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance22.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance22
        Appearance23.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance23.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance23
        Appearance24.ImageBackground = CType(resources.GetObject("Appearance24.ImageBackground"), System.Drawing.Image)
        Appearance24.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance24.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance24
        Appearance25.ImageBackground = CType(resources.GetObject("Appearance25.ImageBackground"), System.Drawing.Image)
        Appearance25.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance25
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance26.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance26
        Me.gridArchivos.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.gridArchivos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridArchivos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridArchivos.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.gridArchivos.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.gridArchivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridArchivos.Location = New System.Drawing.Point(-1, 59)
        Me.gridArchivos.Name = "gridArchivos"
        Me.gridArchivos.Size = New System.Drawing.Size(468, 101)
        Me.gridArchivos.TabIndex = 68
        Me.gridArchivos.Text = "Archivos Seleccionados"
        Me.gridArchivos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ARCHIVOSBindingSource
        '
        Me.ARCHIVOSBindingSource.DataMember = "ARCHIVOS"
        Me.ARCHIVOSBindingSource.DataSource = Me.DS_Auxiliar
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "archivos"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ucArchivos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gridArchivos)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.btnBorrarArchivos)
        Me.Controls.Add(Me.btnLocalizarArchivo)
        Me.Controls.Add(Me.txtArchivo)
        Me.Controls.Add(Me.lblArchivo)
        Me.Name = "ucArchivos"
        Me.Size = New System.Drawing.Size(468, 160)
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBorrarArchivos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLocalizarArchivo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtArchivo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblArchivo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents odlgTextFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ARCHIVOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_Auxiliar As MdlGeneralesEX.archivos
    Friend WithEvents gridArchivos As Infragistics.Win.UltraWinGrid.UltraGrid


End Class
