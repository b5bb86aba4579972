<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfiguracionFormaBase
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
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbFirmar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnActualizar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnBuscar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraStatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.tlbLimpiar = New Infragistics.Win.Misc.UltraButton
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.ApplicationModal
        Me.grpBarraDeBotones.Controls.Add(Me.tlbLimpiar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbFirmar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnActualizar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnBuscar)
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
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(645, 44)
        Me.grpBarraDeBotones.TabIndex = 31
        '
        'tlbFirmar
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.ImageBackground = My.Resources.Resources.firma32
        Me.tlbFirmar.Appearance = Appearance6
        Me.tlbFirmar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbFirmar.Location = New System.Drawing.Point(339, 4)
        Me.tlbFirmar.Name = "tlbFirmar"
        Me.tlbFirmar.Size = New System.Drawing.Size(32, 34)
        Me.tlbFirmar.TabIndex = 36
        Me.tlbFirmar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnActualizar
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = My.Resources.Resources.actualizar32
        Appearance8.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnActualizar.Appearance = Appearance8
        Me.tlbarBtnActualizar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnActualizar.Location = New System.Drawing.Point(290, 4)
        Me.tlbarBtnActualizar.Name = "tlbarBtnActualizar"
        Me.tlbarBtnActualizar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnActualizar.TabIndex = 35
        Me.tlbarBtnActualizar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnBuscar
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ImageBackground = My.Resources.Resources.Buscar32
        Appearance5.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.tlbarBtnBuscar.Appearance = Appearance5
        Me.tlbarBtnBuscar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnBuscar.Location = New System.Drawing.Point(128, 4)
        Me.tlbarBtnBuscar.Name = "tlbarBtnBuscar"
        Me.tlbarBtnBuscar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnBuscar.TabIndex = 34
        Me.tlbarBtnBuscar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.ImageBackground = My.Resources.Resources.lists32
        Appearance9.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance9
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(246, 4)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRechazar
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance10.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance10
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(207, 4)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnRechazar.TabIndex = 31
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.ImageBackground = My.Resources.Resources.Salir32
        Appearance2.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance2
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(609, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance3.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance3
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(84, 4)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAprobar
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance11.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance11
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(168, 4)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnNuevo
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance12.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance12.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance12.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance12.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance12
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 4)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnNuevo.TabIndex = 27
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance4.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance4
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(42, 4)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(247, 136)
        Me.UltraGroupBox1.TabIndex = 32
        Me.UltraGroupBox1.Text = "UltraGroupBox1"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'UltraStatusBar1
        '
        Me.UltraStatusBar1.Location = New System.Drawing.Point(0, 264)
        Me.UltraStatusBar1.Name = "UltraStatusBar1"
        Me.UltraStatusBar1.Size = New System.Drawing.Size(645, 25)
        Me.UltraStatusBar1.TabIndex = 33
        Me.UltraStatusBar1.Text = "UltraStatusBar1"
        Me.UltraStatusBar1.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'tlbLimpiar
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.ImageBackground = My.Resources.Resources.boton_limpiar32
        Appearance7.ImageBackgroundDisabled = My.Resources.Resources.boton_limpiar_disable32
        Me.tlbLimpiar.Appearance = Appearance7
        Me.tlbLimpiar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbLimpiar.Location = New System.Drawing.Point(384, 4)
        Me.tlbLimpiar.Name = "tlbLimpiar"
        Me.tlbLimpiar.Size = New System.Drawing.Size(32, 34)
        Me.tlbLimpiar.TabIndex = 37
        Me.tlbLimpiar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ConfiguracionFormaBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(645, 289)
        Me.Controls.Add(Me.UltraStatusBar1)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ConfiguracionFormaBase"
        Me.Text = "ConfiguracionFormaBase"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnActualizar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnBuscar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnIncidencias As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnRechazar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnAprobar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnNuevo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraStatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents tlbFirmar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbLimpiar As Infragistics.Win.Misc.UltraButton
End Class
