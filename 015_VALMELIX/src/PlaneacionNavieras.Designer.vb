<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlaneacionNavieras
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpCuerpo1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextTipoManiobra = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor8 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.UltraLabel77 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTextEditor51 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel78 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel79 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraOptionSet7 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraOptionSet8 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraTextEditor52 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel80 = New Infragistics.Win.Misc.UltraLabel
        Me.TextPuerto = New System.Windows.Forms.TextBox
        Me.TextProducto = New System.Windows.Forms.TextBox
        Me.UltraNumericEditor8 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel81 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel111 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton74 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraButton75 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel112 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo1.SuspendLayout()
        CType(Me.UltraTextEditor8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCuerpo1
        '
        Me.grpCuerpo1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo1.Controls.Add(Me.TextBox1)
        Me.grpCuerpo1.Controls.Add(Me.TextTipoManiobra)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor8)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel21)
        Me.grpCuerpo1.Controls.Add(Me.TextBox28)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel77)
        Me.grpCuerpo1.Controls.Add(Me.UltraButton6)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor51)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel78)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel79)
        Me.grpCuerpo1.Controls.Add(Me.UltraOptionSet7)
        Me.grpCuerpo1.Controls.Add(Me.UltraOptionSet8)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor52)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel80)
        Me.grpCuerpo1.Controls.Add(Me.TextPuerto)
        Me.grpCuerpo1.Controls.Add(Me.TextProducto)
        Me.grpCuerpo1.Controls.Add(Me.UltraNumericEditor8)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel81)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel111)
        Me.grpCuerpo1.Controls.Add(Me.UltraButton74)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor2)
        Me.grpCuerpo1.Controls.Add(Me.UltraButton75)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel112)
        Me.grpCuerpo1.Controls.Add(Me.UltraTextEditor1)
        Me.grpCuerpo1.Location = New System.Drawing.Point(24, 58)
        Me.grpCuerpo1.Name = "grpCuerpo1"
        Me.grpCuerpo1.Size = New System.Drawing.Size(366, 329)
        Me.grpCuerpo1.TabIndex = 38
        Me.grpCuerpo1.Text = "Navieras Agregadas"
        Me.grpCuerpo1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(82, 270)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(17, 20)
        Me.TextBox1.TabIndex = 189
        Me.TextBox1.Visible = False
        '
        'TextTipoManiobra
        '
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.TextTipoManiobra.Appearance = Appearance1
        Me.TextTipoManiobra.Location = New System.Drawing.Point(25, 268)
        Me.TextTipoManiobra.Name = "TextTipoManiobra"
        Me.TextTipoManiobra.Size = New System.Drawing.Size(51, 32)
        Me.TextTipoManiobra.TabIndex = 188
        Me.TextTipoManiobra.Text = "Tipo de Maniobra"
        '
        'UltraTextEditor8
        '
        Me.UltraTextEditor8.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor8.Location = New System.Drawing.Point(134, 101)
        Me.UltraTextEditor8.Name = "UltraTextEditor8"
        Me.UltraTextEditor8.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor8.TabIndex = 185
        Me.UltraTextEditor8.Tag = ""
        Me.UltraTextEditor8.Text = "UltraTextEditor1"
        '
        'UltraLabel21
        '
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel21.Appearance = Appearance21
        Me.UltraLabel21.Location = New System.Drawing.Point(33, 107)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(51, 17)
        Me.UltraLabel21.TabIndex = 184
        Me.UltraLabel21.Text = "Ganchos"
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(84, 76)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(17, 20)
        Me.TextBox28.TabIndex = 183
        Me.TextBox28.Visible = False
        '
        'UltraLabel77
        '
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel77.Appearance = Appearance22
        Me.UltraLabel77.Location = New System.Drawing.Point(33, 81)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(51, 17)
        Me.UltraLabel77.TabIndex = 182
        Me.UltraLabel77.Text = "Area"
        '
        'UltraButton6
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.UltraButton6.Appearance = Appearance12
        Me.UltraButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton6.Location = New System.Drawing.Point(277, 77)
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton6.TabIndex = 181
        '
        'UltraTextEditor51
        '
        Me.UltraTextEditor51.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor51.Location = New System.Drawing.Point(134, 75)
        Me.UltraTextEditor51.Name = "UltraTextEditor51"
        Me.UltraTextEditor51.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor51.TabIndex = 180
        Me.UltraTextEditor51.Tag = ""
        Me.UltraTextEditor51.Text = "UltraTextEditor1"
        '
        'UltraLabel78
        '
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel78.Appearance = Appearance13
        Me.UltraLabel78.Location = New System.Drawing.Point(33, 202)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(65, 14)
        Me.UltraLabel78.TabIndex = 179
        Me.UltraLabel78.Text = "Capacidad"
        '
        'UltraLabel79
        '
        Appearance32.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel79.Appearance = Appearance32
        Me.UltraLabel79.Location = New System.Drawing.Point(33, 232)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(43, 16)
        Me.UltraLabel79.TabIndex = 178
        Me.UltraLabel79.Text = "Estado"
        '
        'UltraOptionSet7
        '
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "40"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "20"
        Me.UltraOptionSet7.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.UltraOptionSet7.Location = New System.Drawing.Point(134, 195)
        Me.UltraOptionSet7.Name = "UltraOptionSet7"
        Me.UltraOptionSet7.Size = New System.Drawing.Size(92, 21)
        Me.UltraOptionSet7.TabIndex = 177
        '
        'UltraOptionSet8
        '
        ValueListItem3.DataValue = "Default Item"
        ValueListItem3.DisplayText = "Vacio"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "LLeno"
        Me.UltraOptionSet8.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.UltraOptionSet8.Location = New System.Drawing.Point(134, 222)
        Me.UltraOptionSet8.Name = "UltraOptionSet8"
        Me.UltraOptionSet8.Size = New System.Drawing.Size(109, 26)
        Me.UltraOptionSet8.TabIndex = 176
        '
        'UltraTextEditor52
        '
        Me.UltraTextEditor52.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UltraTextEditor52.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor52.Location = New System.Drawing.Point(134, 164)
        Me.UltraTextEditor52.Multiline = True
        Me.UltraTextEditor52.Name = "UltraTextEditor52"
        Me.UltraTextEditor52.Size = New System.Drawing.Size(132, 20)
        Me.UltraTextEditor52.TabIndex = 175
        Me.UltraTextEditor52.Tag = ""
        Me.UltraTextEditor52.Text = "ULTRATEXTEDITOR10"
        '
        'UltraLabel80
        '
        Appearance34.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel80.Appearance = Appearance34
        Me.UltraLabel80.Location = New System.Drawing.Point(33, 164)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(65, 14)
        Me.UltraLabel80.TabIndex = 174
        Me.UltraLabel80.Text = "Cantidad"
        '
        'TextPuerto
        '
        Me.TextPuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextPuerto.Location = New System.Drawing.Point(84, 47)
        Me.TextPuerto.Name = "TextPuerto"
        Me.TextPuerto.Size = New System.Drawing.Size(17, 20)
        Me.TextPuerto.TabIndex = 173
        Me.TextPuerto.Visible = False
        '
        'TextProducto
        '
        Me.TextProducto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProducto.Location = New System.Drawing.Point(84, 20)
        Me.TextProducto.Name = "TextProducto"
        Me.TextProducto.Size = New System.Drawing.Size(17, 20)
        Me.TextProducto.TabIndex = 172
        Me.TextProducto.Visible = False
        '
        'UltraNumericEditor8
        '
        Me.UltraNumericEditor8.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraNumericEditor8.Location = New System.Drawing.Point(134, 130)
        Me.UltraNumericEditor8.MaskInput = "{double:9.2}"
        Me.UltraNumericEditor8.Name = "UltraNumericEditor8"
        Me.UltraNumericEditor8.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.UltraNumericEditor8.Size = New System.Drawing.Size(132, 21)
        Me.UltraNumericEditor8.TabIndex = 170
        Me.UltraNumericEditor8.Tag = ""
        '
        'UltraLabel81
        '
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel81.Appearance = Appearance27
        Me.UltraLabel81.Location = New System.Drawing.Point(33, 130)
        Me.UltraLabel81.Name = "UltraLabel81"
        Me.UltraLabel81.Size = New System.Drawing.Size(95, 19)
        Me.UltraLabel81.TabIndex = 171
        Me.UltraLabel81.Text = "Peso(Toneladas)"
        '
        'UltraLabel111
        '
        Appearance29.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel111.Appearance = Appearance29
        Me.UltraLabel111.Location = New System.Drawing.Point(33, 54)
        Me.UltraLabel111.Name = "UltraLabel111"
        Me.UltraLabel111.Size = New System.Drawing.Size(46, 17)
        Me.UltraLabel111.TabIndex = 169
        Me.UltraLabel111.Text = "Puerto"
        '
        'UltraButton74
        '
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Appearance30.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.UltraButton74.Appearance = Appearance30
        Me.UltraButton74.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton74.Location = New System.Drawing.Point(277, 48)
        Me.UltraButton74.Name = "UltraButton74"
        Me.UltraButton74.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton74.TabIndex = 168
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor2.Location = New System.Drawing.Point(134, 48)
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor2.TabIndex = 167
        Me.UltraTextEditor2.Tag = ""
        Me.UltraTextEditor2.Text = "UltraTextEditor2"
        '
        'UltraButton75
        '
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Appearance31.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.UltraButton75.Appearance = Appearance31
        Me.UltraButton75.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton75.Location = New System.Drawing.Point(277, 21)
        Me.UltraButton75.Name = "UltraButton75"
        Me.UltraButton75.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton75.TabIndex = 166
        '
        'UltraLabel112
        '
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel112.Appearance = Appearance15
        Me.UltraLabel112.Location = New System.Drawing.Point(33, 27)
        Me.UltraLabel112.Name = "UltraLabel112"
        Me.UltraLabel112.Size = New System.Drawing.Size(52, 17)
        Me.UltraLabel112.TabIndex = 165
        Me.UltraLabel112.Text = "Producto"
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor1.Location = New System.Drawing.Point(134, 21)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor1.TabIndex = 164
        Me.UltraTextEditor1.Tag = ""
        Me.UltraTextEditor1.Text = "UltraTextEditor1"
        '
        'grpBarraDeBotones
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance7
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RoundedSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.UltraButton2)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(413, 41)
        Me.grpBarraDeBotones.TabIndex = 39
        '
        'tlbarBtnRechazar
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = Global.VALMELIX.My.Resources.Resources.Rechazar32
        Appearance8.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance8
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
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.ImageBackground = Global.VALMELIX.My.Resources.Resources.Salir32
        Appearance9.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance9
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(377, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ImageBackground = Global.VALMELIX.My.Resources.Resources.Aprobar32
        Appearance10.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.AprobarDisable32
        Me.UltraButton2.Appearance = Appearance10
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton2.Location = New System.Drawing.Point(95, 4)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(32, 32)
        Me.UltraButton2.TabIndex = 30
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnNuevo
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.ImageBackground = Global.VALMELIX.My.Resources.Resources.Nuevo32
        Appearance11.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.NuevoDisable32
        Appearance11.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance11
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnNuevo.TabIndex = 27
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance14.ImageBackground = Global.VALMELIX.My.Resources.Resources.GuardarA32
        Appearance14.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance14
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(47, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnGrabar.TabIndex = 28
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Navieras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(413, 411)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo1)
        Me.Name = "Navieras"
        Me.Text = "Navieras"
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo1.ResumeLayout(False)
        Me.grpCuerpo1.PerformLayout()
        CType(Me.UltraTextEditor8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCuerpo1 As Infragistics.Win.Misc.UltraGroupBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextTipoManiobra As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor8 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents UltraLabel77 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor51 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel78 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel79 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraOptionSet7 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSet8 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraTextEditor52 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel80 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents TextPuerto As System.Windows.Forms.TextBox
    Public WithEvents TextProducto As System.Windows.Forms.TextBox
    Friend WithEvents UltraNumericEditor8 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel81 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel111 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton74 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton75 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel112 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnRechazar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnNuevo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
End Class
