<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class documentoTexto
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ulgrpCuerpo = New Infragistics.Win.Misc.UltraGroupBox()
        Me.wbrDocumento = New System.Windows.Forms.WebBrowser()
        Me.txtTexto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox()
        Me.tlbarBtnGrabarComo = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton()
        Me.saveFileDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.ulgrpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ulgrpCuerpo.SuspendLayout()
        CType(Me.txtTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'ulgrpCuerpo
        '
        Me.ulgrpCuerpo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ulgrpCuerpo.Controls.Add(Me.wbrDocumento)
        Me.ulgrpCuerpo.Controls.Add(Me.txtTexto)
        Me.ulgrpCuerpo.Location = New System.Drawing.Point(4, 49)
        Me.ulgrpCuerpo.Name = "ulgrpCuerpo"
        Me.ulgrpCuerpo.Size = New System.Drawing.Size(511, 341)
        Me.ulgrpCuerpo.TabIndex = 32
        Me.ulgrpCuerpo.Text = "Motivo o causa de rechazo del documento"
        Me.ulgrpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'wbrDocumento
        '
        Me.wbrDocumento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbrDocumento.Location = New System.Drawing.Point(8, 20)
        Me.wbrDocumento.MinimumSize = New System.Drawing.Size(20, 22)
        Me.wbrDocumento.Name = "wbrDocumento"
        Me.wbrDocumento.Size = New System.Drawing.Size(493, 299)
        Me.wbrDocumento.TabIndex = 23
        Me.wbrDocumento.Visible = False
        '
        'txtTexto
        '
        Me.txtTexto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTexto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTexto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTexto.Location = New System.Drawing.Point(8, 20)
        Me.txtTexto.MaxLength = 500
        Me.txtTexto.Multiline = True
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTexto.Size = New System.Drawing.Size(493, 299)
        Me.txtTexto.TabIndex = 21
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(419, 396)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(96, 25)
        Me.btnAceptar.TabIndex = 33
        Me.btnAceptar.Text = "&Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Office2007RibbonGroup
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabarComo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(517, 43)
        Me.grpBarraDeBotones.TabIndex = 34
        '
        'tlbarBtnGrabarComo
        '
        Me.tlbarBtnGrabarComo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.ImageBackground = Global.MdlGeneralesEX.My.Resources.Resources.Orders32T
        Me.tlbarBtnGrabarComo.Appearance = Appearance2
        Me.tlbarBtnGrabarComo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnGrabarComo.Location = New System.Drawing.Point(438, 5)
        Me.tlbarBtnGrabarComo.Name = "tlbarBtnGrabarComo"
        Me.tlbarBtnGrabarComo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabarComo.TabIndex = 33
        Me.tlbarBtnGrabarComo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnGrabarComo.Visible = False
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = Global.MdlGeneralesEX.My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance4
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(476, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'documentoTexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(517, 433)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.ulgrpCuerpo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Name = "documentoTexto"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motivo de Rechazo de Documentos"
        CType(Me.ulgrpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ulgrpCuerpo.ResumeLayout(False)
        Me.ulgrpCuerpo.PerformLayout()
        CType(Me.txtTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ulgrpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtTexto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabarComo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents wbrDocumento As System.Windows.Forms.WebBrowser
End Class
