<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormaBase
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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Imprimir")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Salir")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Movimientos")
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Imprimir")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Salir")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Movimientos")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Crear")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Guardar")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Aprobar")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Rechazar")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Crear")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Guardar")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Aprobar")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Rechazar")
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraGroupBox17 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox18 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox19 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox20 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox21 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox23 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox24 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox25 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox26 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox27 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox28 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox29 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox30 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox7 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox10 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox11 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox12 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox13 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox15 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox16 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox9 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox8 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox6 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox5 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraToolbarsManager1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._FormaBase_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._FormaBase_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._FormaBase_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._FormaBase_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraCurrencyEditor1 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox17.SuspendLayout()
        CType(Me.UltraGroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox24.SuspendLayout()
        CType(Me.UltraGroupBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox30.SuspendLayout()
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox7.SuspendLayout()
        CType(Me.UltraGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox16.SuspendLayout()
        CType(Me.UltraGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCurrencyEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraButton3)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor1)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(787, 56)
        Me.UltraGroupBox1.TabIndex = 0
        Me.UltraGroupBox1.Text = "Seleccione el Viaje"
        '
        'UltraButton3
        '
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.UltraButton3.Location = New System.Drawing.Point(206, 20)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(34, 23)
        Me.UltraButton3.TabIndex = 14
        Me.UltraButton3.Text = "?"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(6, 22)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel2.TabIndex = 3
        Me.UltraLabel2.Text = "Viaje"
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor1.Location = New System.Drawing.Point(100, 22)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor1.TabIndex = 2
        Me.UltraTextEditor1.Text = "UltraTextEditor1"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.UltraGrid1)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox17)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox25)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox26)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox27)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox28)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox29)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox30)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox7)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox9)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox8)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox6)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox5)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox4)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox3)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(12, 105)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(787, 404)
        Me.UltraGroupBox2.TabIndex = 1
        Me.UltraGroupBox2.Text = "Trámites Arribo de Buque"
        Me.UltraGroupBox2.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'UltraGrid1
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance12.BackColor2 = System.Drawing.SystemColors.Control
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance12
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.SystemColors.Highlight
        Appearance21.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance18
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance23.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance14
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance19
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Location = New System.Drawing.Point(7, 248)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(765, 150)
        Me.UltraGrid1.TabIndex = 13
        Me.UltraGrid1.Text = "UltraGrid1"
        '
        'UltraGroupBox17
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Appearance27.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox17.Appearance = Appearance27
        Me.UltraGroupBox17.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox17.Controls.Add(Me.UltraGroupBox18)
        Me.UltraGroupBox17.Controls.Add(Me.UltraGroupBox19)
        Me.UltraGroupBox17.Controls.Add(Me.UltraGroupBox20)
        Me.UltraGroupBox17.Controls.Add(Me.UltraGroupBox21)
        Me.UltraGroupBox17.Controls.Add(Me.UltraGroupBox23)
        Me.UltraGroupBox17.Controls.Add(Me.UltraGroupBox24)
        Me.UltraGroupBox17.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox17.Location = New System.Drawing.Point(228, 141)
        Me.UltraGroupBox17.Name = "UltraGroupBox17"
        Me.UltraGroupBox17.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox17.TabIndex = 10
        Me.UltraGroupBox17.Text = "SAM M3"
        '
        'UltraGroupBox18
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox18.Appearance = Appearance4
        Me.UltraGroupBox18.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox18.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox18.Location = New System.Drawing.Point(-110, 0)
        Me.UltraGroupBox18.Name = "UltraGroupBox18"
        Me.UltraGroupBox18.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox18.TabIndex = 10
        Me.UltraGroupBox18.Text = "SAM M3"
        '
        'UltraGroupBox19
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Appearance6.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox19.Appearance = Appearance6
        Me.UltraGroupBox19.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox19.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox19.Location = New System.Drawing.Point(333, 0)
        Me.UltraGroupBox19.Name = "UltraGroupBox19"
        Me.UltraGroupBox19.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox19.TabIndex = 12
        Me.UltraGroupBox19.Text = "Permiso Salida"
        '
        'UltraGroupBox20
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Appearance7.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox20.Appearance = Appearance7
        Me.UltraGroupBox20.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox20.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox20.Location = New System.Drawing.Point(113, 0)
        Me.UltraGroupBox20.Name = "UltraGroupBox20"
        Me.UltraGroupBox20.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox20.TabIndex = 11
        Me.UltraGroupBox20.Text = "Fondeo"
        '
        'UltraGroupBox21
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Appearance10.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox21.Appearance = Appearance10
        Me.UltraGroupBox21.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox21.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox21.Location = New System.Drawing.Point(223, 0)
        Me.UltraGroupBox21.Name = "UltraGroupBox21"
        Me.UltraGroupBox21.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox21.TabIndex = 9
        Me.UltraGroupBox21.Text = "Permiso de Entrada"
        '
        'UltraGroupBox23
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox23.Appearance = Appearance9
        Me.UltraGroupBox23.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox23.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox23.Location = New System.Drawing.Point(-221, 0)
        Me.UltraGroupBox23.Name = "UltraGroupBox23"
        Me.UltraGroupBox23.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox23.TabIndex = 7
        Me.UltraGroupBox23.Text = "Cambios Programación"
        '
        'UltraGroupBox24
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Appearance5.BackColor2 = System.Drawing.Color.YellowGreen
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox24.Appearance = Appearance5
        Me.UltraGroupBox24.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox24.Controls.Add(Me.UltraLabel9)
        Me.UltraGroupBox24.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox24.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox24.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox24.Location = New System.Drawing.Point(-332, 0)
        Me.UltraGroupBox24.Name = "UltraGroupBox24"
        Me.UltraGroupBox24.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox24.TabIndex = 6
        Me.UltraGroupBox24.Text = "Aviso Arribo"
        '
        'UltraLabel9
        '
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(14, 60)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(79, 13)
        Me.UltraLabel9.TabIndex = 2
        Me.UltraLabel9.Text = "Juan Pérez"
        '
        'UltraLabel10
        '
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(21, 39)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(62, 13)
        Me.UltraLabel10.TabIndex = 1
        Me.UltraLabel10.Text = "APROBADO"
        '
        'UltraLabel11
        '
        Me.UltraLabel11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(16, 19)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(80, 17)
        Me.UltraLabel11.TabIndex = 0
        Me.UltraLabel11.Text = "010101-0001"
        '
        'UltraGroupBox25
        '
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Appearance30.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox25.Appearance = Appearance30
        Me.UltraGroupBox25.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox25.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox25.Location = New System.Drawing.Point(671, 141)
        Me.UltraGroupBox25.Name = "UltraGroupBox25"
        Me.UltraGroupBox25.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox25.TabIndex = 12
        Me.UltraGroupBox25.Text = "Permiso Salida"
        '
        'UltraGroupBox26
        '
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Appearance31.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox26.Appearance = Appearance31
        Me.UltraGroupBox26.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox26.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox26.Location = New System.Drawing.Point(451, 141)
        Me.UltraGroupBox26.Name = "UltraGroupBox26"
        Me.UltraGroupBox26.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox26.TabIndex = 11
        Me.UltraGroupBox26.Text = "Fondeo"
        '
        'UltraGroupBox27
        '
        Appearance33.BackColor = System.Drawing.Color.Transparent
        Appearance33.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox27.Appearance = Appearance33
        Me.UltraGroupBox27.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox27.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox27.Location = New System.Drawing.Point(561, 141)
        Me.UltraGroupBox27.Name = "UltraGroupBox27"
        Me.UltraGroupBox27.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox27.TabIndex = 9
        Me.UltraGroupBox27.Text = "Permiso de Entrada"
        '
        'UltraGroupBox28
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Appearance32.BackColor2 = System.Drawing.Color.Coral
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox28.Appearance = Appearance32
        Me.UltraGroupBox28.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox28.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox28.Location = New System.Drawing.Point(340, 141)
        Me.UltraGroupBox28.Name = "UltraGroupBox28"
        Me.UltraGroupBox28.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox28.TabIndex = 8
        Me.UltraGroupBox28.Text = "Planeación"
        '
        'UltraGroupBox29
        '
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Appearance29.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox29.Appearance = Appearance29
        Me.UltraGroupBox29.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox29.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox29.Location = New System.Drawing.Point(117, 141)
        Me.UltraGroupBox29.Name = "UltraGroupBox29"
        Me.UltraGroupBox29.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox29.TabIndex = 7
        Me.UltraGroupBox29.Text = "Cambios Programación"
        '
        'UltraGroupBox30
        '
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Appearance28.BackColor2 = System.Drawing.Color.YellowGreen
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox30.Appearance = Appearance28
        Me.UltraGroupBox30.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox30.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox30.Controls.Add(Me.UltraLabel13)
        Me.UltraGroupBox30.Controls.Add(Me.UltraLabel14)
        Me.UltraGroupBox30.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox30.Location = New System.Drawing.Point(6, 141)
        Me.UltraGroupBox30.Name = "UltraGroupBox30"
        Me.UltraGroupBox30.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox30.TabIndex = 6
        Me.UltraGroupBox30.Text = "Aviso Arribo"
        '
        'UltraLabel12
        '
        Me.UltraLabel12.AutoSize = True
        Me.UltraLabel12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(14, 60)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(79, 13)
        Me.UltraLabel12.TabIndex = 2
        Me.UltraLabel12.Text = "Juan Pérez"
        '
        'UltraLabel13
        '
        Me.UltraLabel13.AutoSize = True
        Me.UltraLabel13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(21, 39)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(62, 13)
        Me.UltraLabel13.TabIndex = 1
        Me.UltraLabel13.Text = "APROBADO"
        '
        'UltraLabel14
        '
        Me.UltraLabel14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(16, 19)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(80, 17)
        Me.UltraLabel14.TabIndex = 0
        Me.UltraLabel14.Text = "010101-0001"
        '
        'UltraGroupBox7
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox7.Appearance = Appearance15
        Me.UltraGroupBox7.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox10)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox11)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox12)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox13)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox15)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox16)
        Me.UltraGroupBox7.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox7.Location = New System.Drawing.Point(229, 46)
        Me.UltraGroupBox7.Name = "UltraGroupBox7"
        Me.UltraGroupBox7.Size = New System.Drawing.Size(110, 73)
        Me.UltraGroupBox7.TabIndex = 4
        Me.UltraGroupBox7.Text = "SAM M3"
        '
        'UltraGroupBox10
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Appearance2.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox10.Appearance = Appearance2
        Me.UltraGroupBox10.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox10.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox10.Location = New System.Drawing.Point(-110, 0)
        Me.UltraGroupBox10.Name = "UltraGroupBox10"
        Me.UltraGroupBox10.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox10.TabIndex = 10
        Me.UltraGroupBox10.Text = "SAM M3"
        '
        'UltraGroupBox11
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Appearance25.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox11.Appearance = Appearance25
        Me.UltraGroupBox11.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox11.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox11.Location = New System.Drawing.Point(333, 0)
        Me.UltraGroupBox11.Name = "UltraGroupBox11"
        Me.UltraGroupBox11.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox11.TabIndex = 12
        Me.UltraGroupBox11.Text = "Permiso Salida"
        '
        'UltraGroupBox12
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox12.Appearance = Appearance8
        Me.UltraGroupBox12.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox12.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox12.Location = New System.Drawing.Point(113, 0)
        Me.UltraGroupBox12.Name = "UltraGroupBox12"
        Me.UltraGroupBox12.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox12.TabIndex = 11
        Me.UltraGroupBox12.Text = "Fondeo"
        '
        'UltraGroupBox13
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox13.Appearance = Appearance3
        Me.UltraGroupBox13.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox13.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox13.Location = New System.Drawing.Point(223, 0)
        Me.UltraGroupBox13.Name = "UltraGroupBox13"
        Me.UltraGroupBox13.Size = New System.Drawing.Size(110, 87)
        Me.UltraGroupBox13.TabIndex = 9
        Me.UltraGroupBox13.Text = "Permiso de Entrada"
        '
        'UltraGroupBox15
        '
        Appearance34.BackColor = System.Drawing.Color.Transparent
        Appearance34.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox15.Appearance = Appearance34
        Me.UltraGroupBox15.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox15.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox15.Location = New System.Drawing.Point(-221, 0)
        Me.UltraGroupBox15.Name = "UltraGroupBox15"
        Me.UltraGroupBox15.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox15.TabIndex = 7
        Me.UltraGroupBox15.Text = "Cambios Programación"
        '
        'UltraGroupBox16
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Appearance26.BackColor2 = System.Drawing.Color.YellowGreen
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox16.Appearance = Appearance26
        Me.UltraGroupBox16.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox16.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox16.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox16.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox16.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox16.Location = New System.Drawing.Point(-332, 0)
        Me.UltraGroupBox16.Name = "UltraGroupBox16"
        Me.UltraGroupBox16.Size = New System.Drawing.Size(109, 87)
        Me.UltraGroupBox16.TabIndex = 6
        Me.UltraGroupBox16.Text = "Aviso Arribo"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(14, 60)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(79, 13)
        Me.UltraLabel4.TabIndex = 2
        Me.UltraLabel4.Text = "Juan Pérez"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(21, 39)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(62, 13)
        Me.UltraLabel7.TabIndex = 1
        Me.UltraLabel7.Text = "APROBADO"
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(16, 19)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(80, 17)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = "010101-0001"
        '
        'UltraGroupBox9
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Appearance24.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox9.Appearance = Appearance24
        Me.UltraGroupBox9.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox9.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox9.Location = New System.Drawing.Point(672, 46)
        Me.UltraGroupBox9.Name = "UltraGroupBox9"
        Me.UltraGroupBox9.Size = New System.Drawing.Size(110, 73)
        Me.UltraGroupBox9.TabIndex = 5
        Me.UltraGroupBox9.Text = "Permiso Salida"
        '
        'UltraGroupBox8
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Appearance22.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox8.Appearance = Appearance22
        Me.UltraGroupBox8.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox8.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox8.Location = New System.Drawing.Point(452, 46)
        Me.UltraGroupBox8.Name = "UltraGroupBox8"
        Me.UltraGroupBox8.Size = New System.Drawing.Size(109, 73)
        Me.UltraGroupBox8.TabIndex = 5
        Me.UltraGroupBox8.Text = "Fondeo"
        '
        'UltraGroupBox6
        '
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Appearance35.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox6.Appearance = Appearance35
        Me.UltraGroupBox6.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox6.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox6.Location = New System.Drawing.Point(562, 46)
        Me.UltraGroupBox6.Name = "UltraGroupBox6"
        Me.UltraGroupBox6.Size = New System.Drawing.Size(110, 73)
        Me.UltraGroupBox6.TabIndex = 3
        Me.UltraGroupBox6.Text = "Permiso de Entrada"
        '
        'UltraGroupBox5
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Appearance36.BackColor2 = System.Drawing.Color.Coral
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox5.Appearance = Appearance36
        Me.UltraGroupBox5.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox5.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox5.Location = New System.Drawing.Point(341, 46)
        Me.UltraGroupBox5.Name = "UltraGroupBox5"
        Me.UltraGroupBox5.Size = New System.Drawing.Size(109, 73)
        Me.UltraGroupBox5.TabIndex = 2
        Me.UltraGroupBox5.Text = "Planeación"
        '
        'UltraGroupBox4
        '
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Appearance37.BackColor2 = System.Drawing.Color.LemonChiffon
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox4.Appearance = Appearance37
        Me.UltraGroupBox4.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox4.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox4.Location = New System.Drawing.Point(118, 46)
        Me.UltraGroupBox4.Name = "UltraGroupBox4"
        Me.UltraGroupBox4.Size = New System.Drawing.Size(109, 73)
        Me.UltraGroupBox4.TabIndex = 1
        Me.UltraGroupBox4.Text = "Mod. Prog."
        '
        'UltraGroupBox3
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Appearance38.BackColor2 = System.Drawing.Color.YellowGreen
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGroupBox3.Appearance = Appearance38
        Me.UltraGroupBox3.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox3.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.TopOnBorder
        Me.UltraGroupBox3.Location = New System.Drawing.Point(7, 46)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(109, 73)
        Me.UltraGroupBox3.TabIndex = 0
        Me.UltraGroupBox3.Text = "Aviso Arribo"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(14, 47)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(79, 13)
        Me.UltraLabel6.TabIndex = 2
        Me.UltraLabel6.Text = "Juan Pérez"
        '
        'UltraLabel5
        '
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(21, 33)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(62, 13)
        Me.UltraLabel5.TabIndex = 1
        Me.UltraLabel5.Text = "APROBADO"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(16, 19)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(80, 17)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "010101-0001"
        '
        'UltraToolbarsManager1
        '
        Me.UltraToolbarsManager1.DesignerFlags = 1
        Me.UltraToolbarsManager1.DockWithinContainer = Me
        Me.UltraToolbarsManager1.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.UltraToolbarsManager1.ShowFullMenusDelay = 500
        Me.UltraToolbarsManager1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, ButtonTool1, ButtonTool2})
        UltraToolbar1.Text = "UltraToolbar1"
        Me.UltraToolbarsManager1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        ButtonTool5.SharedProps.Caption = "Imprimir"
        ButtonTool5.SharedProps.CustomizerCaption = "Imprimir"
        ButtonTool5.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool3.SharedProps.Caption = "Salir"
        ButtonTool3.SharedProps.CustomizerCaption = "Salir"
        ButtonTool3.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        PopupMenuTool2.SharedProps.Caption = "Movimientos"
        PopupMenuTool2.SharedProps.CustomizerCaption = "Movimientos"
        PopupMenuTool2.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        PopupMenuTool2.SharedProps.Enabled = False
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9})
        ButtonTool4.SharedProps.Caption = "Crear"
        ButtonTool4.SharedProps.CustomizerCaption = "Crear"
        ButtonTool10.SharedProps.Caption = "Guardar"
        ButtonTool10.SharedProps.CustomizerCaption = "Guardar"
        ButtonTool11.SharedProps.Caption = "Aprobar"
        ButtonTool11.SharedProps.CustomizerCaption = "Aprobar"
        ButtonTool12.SharedProps.Caption = "Rechazar"
        ButtonTool12.SharedProps.CustomizerCaption = "Rechazar"
        Me.UltraToolbarsManager1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool5, ButtonTool3, PopupMenuTool2, ButtonTool4, ButtonTool10, ButtonTool11, ButtonTool12})
        '
        '_FormaBase_Toolbars_Dock_Area_Left
        '
        Me._FormaBase_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._FormaBase_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._FormaBase_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._FormaBase_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._FormaBase_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 26)
        Me._FormaBase_Toolbars_Dock_Area_Left.Name = "_FormaBase_Toolbars_Dock_Area_Left"
        Me._FormaBase_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 569)
        Me._FormaBase_Toolbars_Dock_Area_Left.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_FormaBase_Toolbars_Dock_Area_Right
        '
        Me._FormaBase_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._FormaBase_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._FormaBase_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._FormaBase_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._FormaBase_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(808, 26)
        Me._FormaBase_Toolbars_Dock_Area_Right.Name = "_FormaBase_Toolbars_Dock_Area_Right"
        Me._FormaBase_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 569)
        Me._FormaBase_Toolbars_Dock_Area_Right.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_FormaBase_Toolbars_Dock_Area_Top
        '
        Me._FormaBase_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._FormaBase_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._FormaBase_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._FormaBase_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._FormaBase_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._FormaBase_Toolbars_Dock_Area_Top.Name = "_FormaBase_Toolbars_Dock_Area_Top"
        Me._FormaBase_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(808, 26)
        Me._FormaBase_Toolbars_Dock_Area_Top.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_FormaBase_Toolbars_Dock_Area_Bottom
        '
        Me._FormaBase_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._FormaBase_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._FormaBase_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._FormaBase_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._FormaBase_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 595)
        Me._FormaBase_Toolbars_Dock_Area_Bottom.Name = "_FormaBase_Toolbars_Dock_Area_Bottom"
        Me._FormaBase_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(808, 0)
        Me._FormaBase_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.UltraToolbarsManager1
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.UltraButton1.Location = New System.Drawing.Point(897, 523)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(75, 23)
        Me.UltraButton1.TabIndex = 6
        Me.UltraButton1.Text = "UltraButton1"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(19, 519)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(89, 14)
        Me.UltraLabel3.TabIndex = 11
        Me.UltraLabel3.Text = "Saldo por Pagar:"
        '
        'UltraCurrencyEditor1
        '
        Me.UltraCurrencyEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraCurrencyEditor1.Location = New System.Drawing.Point(112, 515)
        Me.UltraCurrencyEditor1.Name = "UltraCurrencyEditor1"
        Me.UltraCurrencyEditor1.Size = New System.Drawing.Size(100, 21)
        Me.UltraCurrencyEditor1.TabIndex = 12
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.UltraButton2.Location = New System.Drawing.Point(218, 514)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(75, 23)
        Me.UltraButton2.TabIndex = 13
        Me.UltraButton2.Text = "Ver detalle"
        '
        'FormaBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(808, 595)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraCurrencyEditor1)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me._FormaBase_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._FormaBase_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._FormaBase_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._FormaBase_Toolbars_Dock_Area_Bottom)
        Me.Name = "FormaBase"
        Me.Text = "Trámites "
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox17.ResumeLayout(False)
        CType(Me.UltraGroupBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox24.ResumeLayout(False)
        Me.UltraGroupBox24.PerformLayout()
        CType(Me.UltraGroupBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox30.ResumeLayout(False)
        Me.UltraGroupBox30.PerformLayout()
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox7.ResumeLayout(False)
        CType(Me.UltraGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox16.ResumeLayout(False)
        Me.UltraGroupBox16.PerformLayout()
        CType(Me.UltraGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCurrencyEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraToolbarsManager1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _FormaBase_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _FormaBase_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _FormaBase_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _FormaBase_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox5 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox4 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox7 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox6 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox9 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox8 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraCurrencyEditor1 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox10 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox11 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox12 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox13 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox15 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox16 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox17 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox18 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox19 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox20 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox21 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox23 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox24 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox25 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox26 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox27 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox28 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox29 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox30 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid

End Class
