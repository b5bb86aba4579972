<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlaneacionMercanciaSuelta
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraLabel1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel13_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraButton10_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel15_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraButton11_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel108_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel14_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel12_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraButton9_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraButton3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel18_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel16_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim grpBarraDeBotones_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnRechazar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnCerrar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraButton2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnNuevo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tlbarBtnGrabar_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpCuerpo1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.TextTipoManiobra = New System.Windows.Forms.TextBox
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor6 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.TextProducto = New System.Windows.Forms.TextBox
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel108 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.TextArea = New System.Windows.Forms.TextBox
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.TextEmbalaje = New System.Windows.Forms.TextBox
        Me.UltraButton11 = New Infragistics.Win.Misc.UltraButton
        Me.txtPuerto = New System.Windows.Forms.TextBox
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTonelaje_Estimado_Impo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo1.SuspendLayout()
        CType(Me.UltraTextEditor6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTonelaje_Estimado_Impo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCuerpo1
        '
        Me.grpCuerpo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo1.Controls.Add(Me.TextTipoManiobra)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel1)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor6)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel12)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor5)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor1)
        Me.grpCuerpo1.Controls.Add(Me.TextProducto)
        Me.grpCuerpo1.Controls.Add(Me.UltraButton9)
        Me.grpCuerpo1.Controls.Add(Me.UltraButton3)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor2)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel108)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel13)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor4)
        Me.grpCuerpo1.Controls.Add(Me.UltraButton10)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel15)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor3)
        Me.grpCuerpo1.Controls.Add(Me.TextArea)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel14)
        Me.grpCuerpo1.Controls.Add(Me.TextEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.UltraButton11)
        Me.grpCuerpo1.Controls.Add(Me.txtPuerto)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel18)
        Me.grpCuerpo1.Controls.Add(Me.txtTonelaje_Estimado_Impo)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel16)
        Me.grpCuerpo1.Location = New System.Drawing.Point(23, 54)
        Me.grpCuerpo1.Name = "grpCuerpo1"
        Me.grpCuerpo1.Size = New System.Drawing.Size(360, 331)
        Me.grpCuerpo1.TabIndex = 39
        Me.grpCuerpo1.Text = "Carga General"
        Me.grpCuerpo1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'TextTipoManiobra
        '
        Me.TextTipoManiobra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTipoManiobra.Location = New System.Drawing.Point(110, 254)
        Me.TextTipoManiobra.Name = "TextTipoManiobra"
        Me.TextTipoManiobra.Size = New System.Drawing.Size(17, 20)
        Me.TextTipoManiobra.TabIndex = 116
        Me.TextTipoManiobra.Visible = False
        '
        'UltraLabel1
        '
        UltraLabel1_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = UltraLabel1_Appearance
        Me.UltraLabel1.Location = New System.Drawing.Point(33, 254)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(57, 29)
        Me.UltraLabel1.TabIndex = 115
        Me.UltraLabel1.Text = "Tipo de Maniobra"
        '
        'UltraTextEditor6
        '
        Me.UltraTextEditor6.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.UltraTextEditor6.Location = New System.Drawing.Point(135, 182)
        Me.UltraTextEditor6.Name = "UltraTextEditor6"
        Me.UltraTextEditor6.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor6.TabIndex = 112
        Me.UltraTextEditor6.Tag = ""
        Me.UltraTextEditor6.Text = "UltraTextEditor6"
        '
        'UltraLabel12
        '
        UltraLabel12_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel12.Appearance = UltraLabel12_Appearance
        Me.UltraLabel12.Location = New System.Drawing.Point(24, 25)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(51, 16)
        Me.UltraLabel12.TabIndex = 92
        Me.UltraLabel12.Text = "Producto"
        '
        'UltraTextEditor5
        '
        Me.UltraTextEditor5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.UltraTextEditor5.Location = New System.Drawing.Point(135, 148)
        Me.UltraTextEditor5.Name = "UltraTextEditor5"
        Me.UltraTextEditor5.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor5.TabIndex = 111
        Me.UltraTextEditor5.Tag = ""
        Me.UltraTextEditor5.Text = "UltraTextEditor5"
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.UltraTextEditor1.Location = New System.Drawing.Point(135, 25)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor1.TabIndex = 91
        Me.UltraTextEditor1.Tag = ""
        Me.UltraTextEditor1.Text = "UltraTextEditor1"
        '
        'TextProducto
        '
        Me.TextProducto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProducto.Location = New System.Drawing.Point(102, 22)
        Me.TextProducto.Name = "TextProducto"
        Me.TextProducto.Size = New System.Drawing.Size(17, 20)
        Me.TextProducto.TabIndex = 110
        Me.TextProducto.Visible = False
        '
        'UltraButton9
        '
        UltraButton9_Appearance.BackColor = System.Drawing.Color.Transparent
        UltraButton9_Appearance.Image = My.Resources.Resources.Buscar32
        Me.UltraButton9.Appearance = UltraButton9_Appearance
        Me.UltraButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton9.Location = New System.Drawing.Point(304, 24)
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton9.TabIndex = 93
        '
        'UltraButton3
        '
        UltraButton3_Appearance.BackColor = System.Drawing.Color.Transparent
        UltraButton3_Appearance.Image = My.Resources.Resources.Buscar32
        Me.UltraButton3.Appearance = UltraButton3_Appearance
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton3.Location = New System.Drawing.Point(304, 85)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton3.TabIndex = 109
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.UltraTextEditor2.Location = New System.Drawing.Point(135, 54)
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor2.TabIndex = 94
        Me.UltraTextEditor2.Tag = ""
        Me.UltraTextEditor2.Text = "UltraTextEditor2"
        '
        'UltraLabel108
        '
        UltraLabel108_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel108.Appearance = UltraLabel108_Appearance
        Me.UltraLabel108.Location = New System.Drawing.Point(33, 92)
        Me.UltraLabel108.Name = "UltraLabel108"
        Me.UltraLabel108.Size = New System.Drawing.Size(57, 17)
        Me.UltraLabel108.TabIndex = 108
        Me.UltraLabel108.Text = "Puerto"
        '
        'UltraLabel13
        '
        UltraLabel13_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel13.Appearance = UltraLabel13_Appearance
        Me.UltraLabel13.Location = New System.Drawing.Point(33, 58)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(57, 16)
        Me.UltraLabel13.TabIndex = 95
        Me.UltraLabel13.Text = "Embalaje"
        '
        'UltraTextEditor4
        '
        Me.UltraTextEditor4.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.UltraTextEditor4.Location = New System.Drawing.Point(135, 121)
        Me.UltraTextEditor4.Name = "UltraTextEditor4"
        Me.UltraTextEditor4.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor4.TabIndex = 107
        Me.UltraTextEditor4.Tag = ""
        Me.UltraTextEditor4.Text = "UltraTextEditor4"
        '
        'UltraButton10
        '
        UltraButton10_Appearance.BackColor = System.Drawing.Color.Transparent
        UltraButton10_Appearance.Image = My.Resources.Resources.Buscar32
        Me.UltraButton10.Appearance = UltraButton10_Appearance
        Me.UltraButton10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton10.Location = New System.Drawing.Point(304, 51)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton10.TabIndex = 96
        '
        'UltraLabel15
        '
        UltraLabel15_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel15.Appearance = UltraLabel15_Appearance
        Me.UltraLabel15.Location = New System.Drawing.Point(33, 148)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(65, 14)
        Me.UltraLabel15.TabIndex = 106
        Me.UltraLabel15.Text = "Cantidad"
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.UltraTextEditor3.Location = New System.Drawing.Point(135, 88)
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor3.TabIndex = 97
        Me.UltraTextEditor3.Tag = ""
        Me.UltraTextEditor3.Text = "UltraTextEditor3"
        '
        'TextArea
        '
        Me.TextArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextArea.Location = New System.Drawing.Point(102, 122)
        Me.TextArea.Name = "TextArea"
        Me.TextArea.Size = New System.Drawing.Size(17, 20)
        Me.TextArea.TabIndex = 105
        Me.TextArea.Visible = False
        '
        'UltraLabel14
        '
        UltraLabel14_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel14.Appearance = UltraLabel14_Appearance
        Me.UltraLabel14.Location = New System.Drawing.Point(33, 125)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(57, 20)
        Me.UltraLabel14.TabIndex = 98
        Me.UltraLabel14.Text = "Area"
        '
        'TextEmbalaje
        '
        Me.TextEmbalaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEmbalaje.Location = New System.Drawing.Point(102, 54)
        Me.TextEmbalaje.Name = "TextEmbalaje"
        Me.TextEmbalaje.Size = New System.Drawing.Size(17, 20)
        Me.TextEmbalaje.TabIndex = 104
        Me.TextEmbalaje.Visible = False
        '
        'UltraButton11
        '
        UltraButton11_Appearance.BackColor = System.Drawing.Color.Transparent
        UltraButton11_Appearance.Image = My.Resources.Resources.Buscar32
        Me.UltraButton11.Appearance = UltraButton11_Appearance
        Me.UltraButton11.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton11.Location = New System.Drawing.Point(304, 124)
        Me.UltraButton11.Name = "UltraButton11"
        Me.UltraButton11.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton11.TabIndex = 99
        '
        'txtPuerto
        '
        Me.txtPuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuerto.Location = New System.Drawing.Point(102, 88)
        Me.txtPuerto.Name = "txtPuerto"
        Me.txtPuerto.Size = New System.Drawing.Size(17, 20)
        Me.txtPuerto.TabIndex = 103
        Me.txtPuerto.Visible = False
        '
        'UltraLabel18
        '
        UltraLabel18_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel18.Appearance = UltraLabel18_Appearance
        Me.UltraLabel18.Location = New System.Drawing.Point(33, 182)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(65, 15)
        Me.UltraLabel18.TabIndex = 101
        Me.UltraLabel18.Text = "Ganchos"
        '
        'txtTonelaje_Estimado_Impo
        '
        Me.txtTonelaje_Estimado_Impo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.txtTonelaje_Estimado_Impo.Location = New System.Drawing.Point(135, 220)
        Me.txtTonelaje_Estimado_Impo.MaskInput = "{double:10.4}"
        Me.txtTonelaje_Estimado_Impo.Name = "txtTonelaje_Estimado_Impo"
        Me.txtTonelaje_Estimado_Impo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txtTonelaje_Estimado_Impo.Size = New System.Drawing.Size(132, 21)
        Me.txtTonelaje_Estimado_Impo.TabIndex = 100
        Me.txtTonelaje_Estimado_Impo.Tag = ""
        '
        'UltraLabel16
        '
        UltraLabel16_Appearance.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel16.Appearance = UltraLabel16_Appearance
        Me.UltraLabel16.Location = New System.Drawing.Point(33, 220)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(128, 19)
        Me.UltraLabel16.TabIndex = 102
        Me.UltraLabel16.Text = "Peso(Toneladas)"
        '
        'grpBarraDeBotones
        '
        grpBarraDeBotones_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = grpBarraDeBotones_Appearance
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Style3D
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.UltraButton2)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(410, 41)
        Me.grpBarraDeBotones.TabIndex = 40
        '
        'tlbarBtnRechazar
        '
        tlbarBtnRechazar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnRechazar_Appearance.ImageBackground = My.Resources.Resources.Rechazar32
        tlbarBtnRechazar_Appearance.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = tlbarBtnRechazar_Appearance
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(145, 4)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(30, 30)
        Me.tlbarBtnRechazar.TabIndex = 31
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        tlbarBtnCerrar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnCerrar_Appearance.ImageBackground = My.Resources.Resources.Salir32
        tlbarBtnCerrar_Appearance.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = tlbarBtnCerrar_Appearance
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(374, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        UltraButton2_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        UltraButton2_Appearance.ImageBackground = My.Resources.Resources.Aprobar32
        UltraButton2_Appearance.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.UltraButton2.Appearance = UltraButton2_Appearance
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton2.Location = New System.Drawing.Point(95, 4)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(32, 32)
        Me.UltraButton2.TabIndex = 30
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnNuevo
        '
        tlbarBtnNuevo_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnNuevo_Appearance.ImageBackground = My.Resources.Resources.Nuevo32
        tlbarBtnNuevo_Appearance.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        tlbarBtnNuevo_Appearance.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        tlbarBtnNuevo_Appearance.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = tlbarBtnNuevo_Appearance
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnNuevo.TabIndex = 27
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        tlbarBtnGrabar_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        tlbarBtnGrabar_Appearance.ImageBackground = My.Resources.Resources.GuardarA32
        tlbarBtnGrabar_Appearance.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = tlbarBtnGrabar_Appearance
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(47, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnGrabar.TabIndex = 28
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'PlaneacionMercanciaSuelta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(410, 403)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo1)
        Me.Name = "PlaneacionMercanciaSuelta"
        Me.Text = "Carga General"
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo1.ResumeLayout(False)
        Me.grpCuerpo1.PerformLayout()
        CType(Me.UltraTextEditor6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTonelaje_Estimado_Impo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCuerpo1 As Infragistics.Win.Misc.UltraGroupBox
    Public WithEvents TextTipoManiobra As System.Windows.Forms.TextBox
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor6 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents TextProducto As System.Windows.Forms.TextBox
    Friend WithEvents UltraButton9 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel108 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents TextArea As System.Windows.Forms.TextBox
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents TextEmbalaje As System.Windows.Forms.TextBox
    Friend WithEvents UltraButton11 As Infragistics.Win.Misc.UltraButton
    Public WithEvents txtPuerto As System.Windows.Forms.TextBox
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTonelaje_Estimado_Impo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnRechazar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnNuevo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
End Class
