<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfiguracionProxy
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Información", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Salir", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtip = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.txtdominio = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtpuerto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPassword = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.txtUsuario = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblcontraseña = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.chkproxy = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txtdominio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpuerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.HeaderLine
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(275, 44)
        Me.grpBarraDeBotones.TabIndex = 1
        '
        'tlbarBtnGrabar
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance35.ImageBackground = My.Resources.Resources.GuardarA32
        Me.tlbarBtnGrabar.Appearance = Appearance35
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(7, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 0
        UltraToolTipInfo1.ToolTipText = "Guardar Información"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo1)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox1.Controls.Add(Me.txtip)
        Me.UltraGroupBox1.Controls.Add(Me.txtdominio)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.txtpuerto)
        Me.UltraGroupBox1.Controls.Add(Me.txtPassword)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Controls.Add(Me.txtUsuario)
        Me.UltraGroupBox1.Controls.Add(Me.lblcontraseña)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 69)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(272, 150)
        Me.UltraGroupBox1.TabIndex = 2
        Me.UltraGroupBox1.Text = "Datos de Firmante"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'txtip
        '
        Me.txtip.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtip.Location = New System.Drawing.Point(114, 21)
        Me.txtip.Name = "txtip"
        Me.txtip.Size = New System.Drawing.Size(143, 20)
        Me.txtip.TabIndex = 50
        Me.txtip.Text = "UltraMaskedEdit1"
        '
        'txtdominio
        '
        Me.txtdominio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtdominio.Location = New System.Drawing.Point(114, 66)
        Me.txtdominio.Name = "txtdominio"
        Appearance2.AlphaLevel = CType(27, Short)
        Me.txtdominio.NullTextAppearance = Appearance2
        Me.txtdominio.ShowOverflowIndicator = True
        Me.txtdominio.Size = New System.Drawing.Size(143, 21)
        Me.txtdominio.TabIndex = 48
        '
        'UltraLabel3
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel3.Appearance = Appearance10
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(7, 70)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(46, 14)
        Me.UltraLabel3.TabIndex = 49
        Me.UltraLabel3.Text = "Dominio"
        '
        'txtpuerto
        '
        Me.txtpuerto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtpuerto.Location = New System.Drawing.Point(114, 43)
        Me.txtpuerto.MaxValue = 99999
        Me.txtpuerto.Name = "txtpuerto"
        Me.txtpuerto.NullText = "Obligatorio"
        Me.txtpuerto.Size = New System.Drawing.Size(100, 21)
        Me.txtpuerto.TabIndex = 47
        '
        'txtPassword
        '
        Me.txtPassword.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtPassword.Location = New System.Drawing.Point(114, 114)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NullText = "Obligatorio"
        Appearance4.AlphaLevel = CType(27, Short)
        Me.txtPassword.NullTextAppearance = Appearance4
        Me.txtPassword.ShowOverflowIndicator = True
        Me.txtPassword.Size = New System.Drawing.Size(143, 21)
        Me.txtPassword.TabIndex = 5
        '
        'UltraLabel2
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel2.Appearance = Appearance5
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(7, 117)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(63, 14)
        Me.UltraLabel2.TabIndex = 45
        Me.UltraLabel2.Text = "Contraseña"
        '
        'UltraLabel1
        '
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel1.Appearance = Appearance37
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(7, 24)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(65, 14)
        Me.UltraLabel1.TabIndex = 43
        Me.UltraLabel1.Text = "Dirección IP"
        '
        'txtUsuario
        '
        Me.txtUsuario.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.txtUsuario.Location = New System.Drawing.Point(114, 90)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.NullText = "Obligatorio"
        Appearance6.AlphaLevel = CType(27, Short)
        Me.txtUsuario.NullTextAppearance = Appearance6
        Me.txtUsuario.ShowOverflowIndicator = True
        Me.txtUsuario.Size = New System.Drawing.Size(143, 21)
        Me.txtUsuario.TabIndex = 4
        '
        'lblcontraseña
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.lblcontraseña.Appearance = Appearance36
        Me.lblcontraseña.AutoSize = True
        Me.lblcontraseña.Location = New System.Drawing.Point(7, 93)
        Me.lblcontraseña.Name = "lblcontraseña"
        Me.lblcontraseña.Size = New System.Drawing.Size(43, 14)
        Me.lblcontraseña.TabIndex = 41
        Me.lblcontraseña.Text = "Usuario"
        '
        'UltraLabel4
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance3
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(7, 47)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(38, 14)
        Me.UltraLabel4.TabIndex = 3
        Me.UltraLabel4.Text = "Puerto"
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'chkproxy
        '
        Me.chkproxy.Location = New System.Drawing.Point(7, 45)
        Me.chkproxy.Name = "chkproxy"
        Me.chkproxy.Size = New System.Drawing.Size(120, 20)
        Me.chkproxy.TabIndex = 3
        Me.chkproxy.Text = "Habilitar Proxy"
        '
        'tlbarBtnCerrar
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance7
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(238, 5)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 33
        UltraToolTipInfo2.ToolTipText = "Salir"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo2)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ConfiguracionProxy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(275, 227)
        Me.Controls.Add(Me.chkproxy)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Name = "ConfiguracionProxy"
        Me.Text = "Configuracion para Proxy"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txtdominio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpuerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtPassword As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtUsuario As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblcontraseña As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents txtdominio As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtpuerto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtip As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents chkproxy As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
End Class
