Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraButton92
        '
        Appearance60.BackColor = System.Drawing.Color.Transparent
        Appearance60.Image = My.Resources.Resources.Buscar32
        Me.UltraButton92.Appearance = Appearance60
        Me.UltraButton92.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton92.Location = New System.Drawing.Point(240, 21)
        Me.UltraButton92.Name = "UltraButton92"
        Me.UltraButton92.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton92.TabIndex = 77
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(71, 18)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox35, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox35.TabIndex = 78
        Me.TextBox35.Visible = False
        '
        'UltraGrid19
        '
        Me.UltraGrid19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance46.BackColor = System.Drawing.Color.White
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid19.DisplayLayout.AddNewBox.Appearance = Appearance46
        Me.UltraGrid19.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance4.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance4.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid19.DisplayLayout.AddNewBox.ButtonAppearance = Appearance4
        Me.UltraGrid19.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid19.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance5.BackColor = System.Drawing.Color.White
        Me.UltraGrid19.DisplayLayout.Appearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance6.FontData.Name = "Trebuchet MS"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Appearance6.TextHAlignAsString = "Right"
        Me.UltraGrid19.DisplayLayout.CaptionAppearance = Appearance6
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Trebuchet MS"
        Appearance37.FontData.SizeInPoints = 10.0!
        Appearance37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance37.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance37.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid19.DisplayLayout.GroupByBox.Appearance = Appearance37
        Me.UltraGrid19.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid19.DisplayLayout.GroupByBox.Hidden = True
        Me.UltraGrid19.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid19.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid19.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid19.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid19.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid19.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.UltraGrid19.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid19.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid19.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid19.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid19.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid19.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Transparent
        Appearance9.FontData.Name = "Verdana"
        Me.UltraGrid19.DisplayLayout.Override.CellAppearance = Appearance9
        Appearance63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance63.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance63.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid19.DisplayLayout.Override.CellButtonAppearance = Appearance63
        Me.UltraGrid19.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid19.DisplayLayout.Override.FilterCellAppearance = Appearance10
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance11.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid19.DisplayLayout.Override.FilterClearButtonAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraGrid19.DisplayLayout.Override.FilterRowPromptAppearance = Appearance12
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Trebuchet MS"
        Appearance18.FontData.SizeInPoints = 10.0!
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance18.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid19.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.UltraGrid19.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid19.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid19.DisplayLayout.Override.RowAppearance = Appearance25
        Appearance7.BackColor = System.Drawing.Color.White
        Me.UltraGrid19.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance28.BorderColor = System.Drawing.Color.Transparent
        Appearance28.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid19.DisplayLayout.Override.SelectedCellAppearance = Appearance28
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance1.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance1.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid19.DisplayLayout.Override.SelectedRowAppearance = Appearance1
        Appearance13.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance13.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance13
        Appearance14.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance14
        Appearance15.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance15.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance15
        Appearance16.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance16
        Appearance17.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance17
        Me.UltraGrid19.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UltraGrid19.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid19.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid19.DisplayLayout.UseFixedHeaders = True
        Me.UltraGrid19.Location = New System.Drawing.Point(7, 104)
        Me.UltraGrid19.Name = "UltraGrid19"
        Me.UltraGrid19.Size = New System.Drawing.Size(674, 108)
        Me.UltraGrid19.TabIndex = 132
        Me.UltraGrid19.Text = "Grid Caption Area"
        Me.UltraGrid19.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton4
        '
        Appearance19.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton4.Appearance = Appearance19
        Me.UltraButton4.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton4.Location = New System.Drawing.Point(312, 104)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton4.TabIndex = 131
        Me.UltraButton4.Text = "Nuevo"
        '
        'UltraButton5
        '
        Appearance20.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton5.Appearance = Appearance20
        Me.UltraButton5.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton5.Enabled = False
        Me.UltraButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton5.Location = New System.Drawing.Point(163, 104)
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.Size = New System.Drawing.Size(143, 23)
        Me.UltraButton5.TabIndex = 127
        Me.UltraButton5.Text = "Borrar"
        '
        'UltraButton6
        '
        Appearance2.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton6.Appearance = Appearance2
        Me.UltraButton6.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton6.Location = New System.Drawing.Point(26, 104)
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton6.TabIndex = 126
        Me.UltraButton6.Text = "Anexar"
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'documentoPlaneacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(753, 578)
        Me.Controls.Add(Me.grpCuerpo1)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "documentoPlaneacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.InboxControlStyler1.SetStyleSettings(Me, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.Text = "Planeacion de Buques"
        Me.UltraTabPageControl19.ResumeLayout(False)
        CType(Me.GridCargaSuExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARGASUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl17.ResumeLayout(False)
        CType(Me.GridContenedoresExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTENEDORESEXPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl16.ResumeLayout(False)
        CType(Me.GridVehiculosExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEHICULOSEXPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl14.ResumeLayout(False)
        CType(Me.GridEquiposExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EQUIPOSEXPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl37.ResumeLayout(False)
        CType(Me.GridManiobristasExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MANIOBRISTASEXPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl15.ResumeLayout(False)
        CType(Me.GridNavierasExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NAVIERAEXPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl38.ResumeLayout(False)
        CType(Me.GridAgAduanalExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AGADUANALEXPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl44.ResumeLayout(False)
        CType(Me.GridRecintosExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSEXPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl42.ResumeLayout(False)
        Me.UltraTabPageControl42.PerformLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl35.ResumeLayout(False)
        CType(Me.GridCargaSuImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARGASUIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl34.ResumeLayout(False)
        CType(Me.GridContenedoresImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTENEDORESIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl33.ResumeLayout(False)
        CType(Me.GridVehiculosImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEHICULOSIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl29.ResumeLayout(False)
        CType(Me.GridEquiposImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EQUIPOSIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl36.ResumeLayout(False)
        CType(Me.GridManiobristasImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MANIOBRISTASIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl32.ResumeLayout(False)
        CType(Me.GridNavierasImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NAVIERAIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl39.ResumeLayout(False)
        CType(Me.GridAgAduanalImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AGADUANALIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.GridRecintosImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSIMPOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl43.ResumeLayout(False)
        Me.UltraTabPageControl43.PerformLayout()
        CType(Me.txtObservacionesImpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl51.ResumeLayout(False)
        CType(Me.GridCargaSuCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl50.ResumeLayout(False)
        CType(Me.GridContenedoresCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl49.ResumeLayout(False)
        CType(Me.GridVehiculosCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl47.ResumeLayout(False)
        CType(Me.GridEquiposCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl52.ResumeLayout(False)
        CType(Me.GridManiobristasCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl48.ResumeLayout(False)
        CType(Me.GridNavierasCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl53.ResumeLayout(False)
        CType(Me.GridAgAduanalCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl55.ResumeLayout(False)
        CType(Me.GridRecintosCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl54.ResumeLayout(False)
        Me.UltraTabPageControl54.PerformLayout()
        CType(Me.txtObservacionesCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl60.ResumeLayout(False)
        CType(Me.GridCargaSuCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl59.ResumeLayout(False)
        CType(Me.GridContenedoresCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl58.ResumeLayout(False)
        CType(Me.GridVehiculosCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl56.ResumeLayout(False)
        CType(Me.GridEquiposCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl61.ResumeLayout(False)
        CType(Me.GridManiobristasCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl57.ResumeLayout(False)
        CType(Me.GridNavierasCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl62.ResumeLayout(False)
        CType(Me.GridAgAduanalCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl64.ResumeLayout(False)
        CType(Me.GridRecintosCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl63.ResumeLayout(False)
        Me.UltraTabPageControl63.PerformLayout()
        CType(Me.txtObservacionesCSal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl40.ResumeLayout(False)
        Me.UltraTabPageControl40.PerformLayout()
        CType(Me.cmbTerminoCargaExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TERMINOCARGABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTabExportacionDatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UTabExportacionDatos.ResumeLayout(False)
        CType(Me.txtNumericPctAlmacenExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericCantidadFFCCExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnumericCantidadCamionesExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCFFCCExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCCamionesExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericGanchosTotalesExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericToneladasTotalExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinOperacionExpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeIniOperacionExpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl41.ResumeLayout(False)
        Me.UltraTabPageControl41.PerformLayout()
        CType(Me.cmbTerminoCargaIMPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTabImportacionDatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UTabImportacionDatos.ResumeLayout(False)
        CType(Me.txtNumericGanchosTotalesImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnumerictoneladastotalimpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeIniOperacionImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinOperacionImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericpctalmacenImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericCantidadFFCCImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnumericCantidadCamionesImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCFFCCImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCCamionesImpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.txtObservacionesTuristicas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericCantidadPasajeros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl45.ResumeLayout(False)
        Me.UltraTabPageControl45.PerformLayout()
        CType(Me.UTabCabotajeEntradaDatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UTabCabotajeEntradaDatos.ResumeLayout(False)
        CType(Me.cmbTerminoCargaCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPctAlmacenCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericCantidadFFCCCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnumericCantidadCamionesCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCFFCCCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCCamionesCent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericGanchosTotalesCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericToneladasTotalCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinOperacionCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeIniOperacionCEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl46.ResumeLayout(False)
        Me.UltraTabPageControl46.PerformLayout()
        CType(Me.UTabCabotajeSalidaDatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UTabCabotajeSalidaDatos.ResumeLayout(False)
        CType(Me.cmbTerminoCargaCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPctAlmacenCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericCantidadFFCCCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnumericCantidadCamionesCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCFFCCCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPTCCamionesCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericGanchosTotalesCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericToneladasTotalCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinOperacionCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeIniOperacionCSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEslora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLetraDeLlamada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre_Buque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo1.ResumeLayout(False)
        Me.grpCuerpo1.PerformLayout()
        CType(Me.utabTipoDeManiobra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabTipoDeManiobra.ResumeLayout(False)
        CType(Me.dtpFechaZarpe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaArribo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeAtraquePosible, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl20.ResumeLayout(False)
        Me.UltraTabPageControl20.PerformLayout()
        CType(Me.UltraTextEditor16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl24.ResumeLayout(False)
        Me.UltraTabPageControl24.PerformLayout()
        CType(Me.UltraGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl25.ResumeLayout(False)
        Me.UltraTabPageControl25.PerformLayout()
        CType(Me.UltraGrid8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl26.ResumeLayout(False)
        Me.UltraTabPageControl26.PerformLayout()
        CType(Me.UltraTextEditor31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl27.ResumeLayout(False)
        Me.UltraTabPageControl27.PerformLayout()
        CType(Me.UltraOptionSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl28.ResumeLayout(False)
        Me.UltraTabPageControl28.PerformLayout()
        CType(Me.UltraGrid11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InboxControlStyler1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
