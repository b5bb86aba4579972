<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVehiculos
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucVehiculos))
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("vehiculos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Placa")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modelo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Toneladas")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.chkgrid = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vehiculos1 = New MdlGeneralesEX.vehiculos
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnBorrarArchivos = New Infragistics.Win.Misc.UltraButton
        Me.btnLocalizarArchivo = New Infragistics.Win.Misc.UltraButton
        Me.TextBox1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.checkSi = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblmayor35 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vehiculos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkgrid
        '
        Me.chkgrid.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkgrid.Location = New System.Drawing.Point(493, 10)
        Me.chkgrid.Name = "chkgrid"
        Me.chkgrid.Size = New System.Drawing.Size(24, 20)
        Me.chkgrid.TabIndex = 73
        Me.chkgrid.Visible = False
        '
        'UltraGrid2
        '
        Me.UltraGrid2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGrid2.DataSource = Me.BindingSource1
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid2.DisplayLayout.AddNewBox.Appearance = Appearance1
        Me.UltraGrid2.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid2.DisplayLayout.AddNewBox.ButtonAppearance = Appearance2
        Me.UltraGrid2.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid2.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Appearance15.BackColor = System.Drawing.Color.White
        Me.UltraGrid2.DisplayLayout.Appearance = Appearance15
        Me.UltraGrid2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 150
        UltraGridColumn2.Header.Caption = "Marca - Modelo"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 279
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 150
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 150
        UltraGridColumn5.EditorControl = Me.chkgrid
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.UltraGrid2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance33.FontData.Name = "Trebuchet MS"
        Appearance33.FontData.SizeInPoints = 9.0!
        Appearance33.ForeColor = System.Drawing.Color.White
        Appearance33.TextHAlignAsString = "Right"
        Me.UltraGrid2.DisplayLayout.CaptionAppearance = Appearance33
        Me.UltraGrid2.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("UltraGrid2.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.UltraGrid2.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("UltraGrid2.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.UltraGrid2.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("UltraGrid2.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.UltraGrid2.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("UltraGrid2.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Trebuchet MS"
        Appearance34.FontData.SizeInPoints = 10.0!
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance34.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance34.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid2.DisplayLayout.GroupByBox.Appearance = Appearance34
        Me.UltraGrid2.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid2.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid2.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid2.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid2.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid2.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Transparent
        Appearance36.FontData.Name = "Verdana"
        Me.UltraGrid2.DisplayLayout.Override.CellAppearance = Appearance36
        Appearance37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance37.ImageBackground = CType(resources.GetObject("Appearance8.ImageBackground"), System.Drawing.Image)
        Appearance37.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance37.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid2.DisplayLayout.Override.CellButtonAppearance = Appearance37
        Me.UltraGrid2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid2.DisplayLayout.Override.FilterCellAppearance = Appearance38
        Appearance19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance19.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid2.DisplayLayout.Override.FilterClearButtonAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid2.DisplayLayout.Override.FilterRowPromptAppearance = Appearance20
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Trebuchet MS"
        Appearance21.FontData.SizeInPoints = 10.0!
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.UltraGrid2.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.UltraGrid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid2.DisplayLayout.Override.RowAppearance = Appearance22
        Appearance39.BackColor = System.Drawing.Color.White
        Me.UltraGrid2.DisplayLayout.Override.RowSelectorAppearance = Appearance39
        Me.UltraGrid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFixed
        Appearance23.BorderColor = System.Drawing.Color.Transparent
        Appearance23.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid2.DisplayLayout.Override.SelectedCellAppearance = Appearance23
        Appearance24.BorderColor = System.Drawing.Color.Transparent
        Appearance24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance24.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance24.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance24.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid2.DisplayLayout.Override.SelectedRowAppearance = Appearance24
        Appearance25.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance25.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance25
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance26
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance27.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance27.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance27
        Appearance28.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance28.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance28
        Appearance41.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance41.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance41.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance41
        Me.UltraGrid2.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UltraGrid2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.UltraGrid2.Location = New System.Drawing.Point(0, 38)
        Me.UltraGrid2.Name = "UltraGrid2"
        Me.UltraGrid2.Size = New System.Drawing.Size(520, 119)
        Me.UltraGrid2.TabIndex = 38
        Me.UltraGrid2.Text = "Relación de Vehiculos"
        Me.UltraGrid2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.Vehiculos1
        Me.BindingSource1.Position = 0
        '
        'Vehiculos1
        '
        Me.Vehiculos1.DataSetName = "vehiculos"
        Me.Vehiculos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(75, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Introduce la Placa"
        '
        'btnBorrarArchivos
        '
        Appearance29.Image = Global.MdlGeneralesEX.My.Resources.Resources.boton_quitar_16
        Me.btnBorrarArchivos.Appearance = Appearance29
        Me.btnBorrarArchivos.Location = New System.Drawing.Point(3, 6)
        Me.btnBorrarArchivos.Name = "btnBorrarArchivos"
        Me.btnBorrarArchivos.Size = New System.Drawing.Size(28, 26)
        Me.btnBorrarArchivos.TabIndex = 67
        '
        'btnLocalizarArchivo
        '
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Appearance30.Image = Global.MdlGeneralesEX.My.Resources.Resources.boton_agregar_16
        Me.btnLocalizarArchivo.Appearance = Appearance30
        Me.btnLocalizarArchivo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnLocalizarArchivo.Location = New System.Drawing.Point(35, 6)
        Me.btnLocalizarArchivo.Name = "btnLocalizarArchivo"
        Me.btnLocalizarArchivo.Size = New System.Drawing.Size(28, 26)
        Me.btnLocalizarArchivo.TabIndex = 66
        '
        'TextBox1
        '
        Me.TextBox1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.TextBox1.Location = New System.Drawing.Point(175, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.NullText = "Falta Capturar Placa"
        Appearance31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.NullTextAppearance = Appearance31
        Me.TextBox1.Size = New System.Drawing.Size(119, 21)
        Me.TextBox1.TabIndex = 68
        '
        'checkSi
        '
        Me.checkSi.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.checkSi.Location = New System.Drawing.Point(431, 10)
        Me.checkSi.Name = "checkSi"
        Me.checkSi.Size = New System.Drawing.Size(32, 20)
        Me.checkSi.TabIndex = 71
        Me.checkSi.Text = "Si"
        '
        'lblmayor35
        '
        Appearance32.FontData.BoldAsString = "True"
        Me.lblmayor35.Appearance = Appearance32
        Me.lblmayor35.AutoSize = True
        Me.lblmayor35.Location = New System.Drawing.Point(304, 12)
        Me.lblmayor35.Name = "lblmayor35"
        Me.lblmayor35.Size = New System.Drawing.Size(115, 14)
        Me.lblmayor35.TabIndex = 72
        Me.lblmayor35.Text = "Mayor 3.5 Toneladas"
        '
        'ucVehiculos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.chkgrid)
        Me.Controls.Add(Me.lblmayor35)
        Me.Controls.Add(Me.checkSi)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnBorrarArchivos)
        Me.Controls.Add(Me.btnLocalizarArchivo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UltraGrid2)
        Me.Name = "ucVehiculos"
        Me.Size = New System.Drawing.Size(520, 157)
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vehiculos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraGrid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnBorrarArchivos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLocalizarArchivo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TextBox1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents Vehiculos1 As MdlGeneralesEX.vehiculos
    Friend WithEvents checkSi As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblmayor35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chkgrid As Infragistics.Win.UltraWinEditors.UltraCheckEditor

End Class
