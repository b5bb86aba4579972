<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class webbrowser
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbHome = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnActualizar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbHome)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnActualizar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(810, 39)
        Me.grpBarraDeBotones.TabIndex = 32
        '
        'tlbHome
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.ImageBackground = My.Resources.Resources.folder_home32
        Appearance2.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbHome.Appearance = Appearance2
        Me.tlbHome.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.tlbHome.Location = New System.Drawing.Point(12, 4)
        Me.tlbHome.Name = "tlbHome"
        Me.tlbHome.Size = New System.Drawing.Size(32, 34)
        Me.tlbHome.TabIndex = 36
        Me.tlbHome.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnActualizar
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = My.Resources.Resources.actualizar32
        Appearance4.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnActualizar.Appearance = Appearance4
        Me.tlbarBtnActualizar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.tlbarBtnActualizar.Location = New System.Drawing.Point(88, 3)
        Me.tlbarBtnActualizar.Name = "tlbarBtnActualizar"
        Me.tlbarBtnActualizar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnActualizar.TabIndex = 35
        Me.tlbarBtnActualizar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ImageBackground = My.Resources.Resources.Salir32
        Appearance3.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance3
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(774, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance5.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance5
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(50, 3)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 39)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 22)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(810, 602)
        Me.WebBrowser1.TabIndex = 33
        '
        'webbrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 641)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "webbrowser"
        Me.Text = "webbrowser"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnActualizar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents tlbHome As Infragistics.Win.Misc.UltraButton
End Class
