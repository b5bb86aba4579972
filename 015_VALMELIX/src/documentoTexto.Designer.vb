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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ulgrpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblEmisor = New Infragistics.Win.Misc.UltraLabel
        Me.lblFecha = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCodigo = New Infragistics.Win.Misc.UltraLabel
        Me.ulgrpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.wbrDocumento = New System.Windows.Forms.WebBrowser
        Me.txtTexto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnGrabarComo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.saveFileDialog = New System.Windows.Forms.SaveFileDialog
        CType(Me.ulgrpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ulgrpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ulgrpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ulgrpCuerpo.SuspendLayout()
        CType(Me.txtTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'ulgrpEncabezado
        '
        Me.ulgrpEncabezado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ulgrpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.ulgrpEncabezado.Controls.Add(Me.txtEstado)
        Me.ulgrpEncabezado.Controls.Add(Me.lblEstado)
        Me.ulgrpEncabezado.Controls.Add(Me.txtEmisor)
        Me.ulgrpEncabezado.Controls.Add(Me.lblEmisor)
        Me.ulgrpEncabezado.Controls.Add(Me.lblFecha)
        Me.ulgrpEncabezado.Controls.Add(Me.txtCodigo)
        Me.ulgrpEncabezado.Controls.Add(Me.lblCodigo)
        Me.ulgrpEncabezado.Location = New System.Drawing.Point(4, 43)
        Me.ulgrpEncabezado.Name = "ulgrpEncabezado"
        Me.ulgrpEncabezado.Size = New System.Drawing.Size(508, 76)
        Me.ulgrpEncabezado.TabIndex = 30
        Me.ulgrpEncabezado.Text = "Encabezado del Documento"
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 16)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        '
        'txtEstado
        '
        Me.txtEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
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
        Me.lblEstado.Size = New System.Drawing.Size(52, 33)
        Me.lblEstado.TabIndex = 7
        Me.lblEstado.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 41)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 4
        Me.txtEmisor.Text = "Juan Perez"
        '
        'lblEmisor
        '
        Me.lblEmisor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmisor.Location = New System.Drawing.Point(227, 41)
        Me.lblEmisor.Name = "lblEmisor"
        Me.lblEmisor.Size = New System.Drawing.Size(100, 33)
        Me.lblEmisor.TabIndex = 5
        Me.lblEmisor.Text = "Emisor"
        '
        'lblFecha
        '
        Me.lblFecha.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFecha.Location = New System.Drawing.Point(227, 16)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(89, 33)
        Me.lblFecha.TabIndex = 2
        Me.lblFecha.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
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
        Me.lblCodigo.Size = New System.Drawing.Size(53, 33)
        Me.lblCodigo.TabIndex = 0
        Me.lblCodigo.Text = "Codigo"
        '
        'ulgrpCuerpo
        '
        Me.ulgrpCuerpo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ulgrpCuerpo.Controls.Add(Me.wbrDocumento)
        Me.ulgrpCuerpo.Controls.Add(Me.txtTexto)
        Me.ulgrpCuerpo.Location = New System.Drawing.Point(4, 130)
        Me.ulgrpCuerpo.Name = "ulgrpCuerpo"
        Me.ulgrpCuerpo.Size = New System.Drawing.Size(508, 285)
        Me.ulgrpCuerpo.TabIndex = 32
        Me.ulgrpCuerpo.Text = "Motivo o causa de rechazo del documento"
        Me.ulgrpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.VisualStudio2005
        '
        'wbrDocumento
        '
        Me.wbrDocumento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbrDocumento.Location = New System.Drawing.Point(8, 20)
        Me.wbrDocumento.MinimumSize = New System.Drawing.Size(20, 22)
        Me.wbrDocumento.Name = "wbrDocumento"
        Me.wbrDocumento.Size = New System.Drawing.Size(490, 243)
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
        Me.txtTexto.Size = New System.Drawing.Size(490, 243)
        Me.txtTexto.TabIndex = 21
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(416, 422)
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
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance2
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RaisedInner
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabarComo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(514, 43)
        Me.grpBarraDeBotones.TabIndex = 34
        '
        'tlbarBtnGrabarComo
        '
        Me.tlbarBtnGrabarComo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.ImageBackground = My.Resources.Resources.Orders32T
        Me.tlbarBtnGrabarComo.Appearance = Appearance1
        Me.tlbarBtnGrabarComo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.tlbarBtnGrabarComo.Location = New System.Drawing.Point(435, 5)
        Me.tlbarBtnGrabarComo.Name = "tlbarBtnGrabarComo"
        Me.tlbarBtnGrabarComo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabarComo.TabIndex = 33
        Me.tlbarBtnGrabarComo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnGrabarComo.Visible = False
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance3
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(473, 4)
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
        Me.ClientSize = New System.Drawing.Size(514, 450)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.ulgrpCuerpo)
        Me.Controls.Add(Me.ulgrpEncabezado)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Name = "documentoTexto"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motivo de Rechazo de Documentos"
        CType(Me.ulgrpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ulgrpEncabezado.ResumeLayout(False)
        Me.ulgrpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ulgrpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ulgrpCuerpo.ResumeLayout(False)
        Me.ulgrpCuerpo.PerformLayout()
        CType(Me.txtTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ulgrpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEstado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmisor As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFecha As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCodigo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ulgrpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtTexto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabarComo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents wbrDocumento As System.Windows.Forms.WebBrowser
End Class
