Option Compare Text
Imports System.Windows.Forms.CheckState
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolTip
Imports System.Data.SqlClient
Imports MdlGeneralesEX.EBS
Imports System.Diagnostics
Imports System.Convert
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    Private gcolRetorno As New Collection
    Private gstrCatalogo As String
    Public gcolValoresDeRetorno As New Collection
    Public gintNumRegistros As Integer
    Public dsclientes As New DS_ClientesLocales
    Public gdsempleadosAA As New DS_EmpleadoAduanalLocal
    Private gdsTransportistas As New DS_TransportistaLocal

    Private gstrFiltroParentID As String
    ''' <summary>
    ''' Starts as an empty array, so its Length is 0 rather than the field being Nothing.
    ''' </summary>
    Public glstDocumentos() As clDocumento1 = New clDocumento1() {}
    '-------------
    Private dsEdC As New DS_EdiControl
    Private ppstrFiltro1 As String = ""
    ''' <summary>
    ''' This instance is separate from the Catalogos field the grid is bound to, so data loaded here
    ''' does not appear in the grid.
    ''' </summary>
    Private DS_CATALOGOS As New MdlGeneralesEX.Catalogos

    ''' <summary>
    ''' The WithEvents controls and the bindingCatalogo-to-Catalogos chain stay Nothing until
    ''' InitializeComponent runs, so nothing may touch them before this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not when called from the
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PUERTOS", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTO")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PUERTO")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTOM3")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si el registro no se encuentra, de click aquí para actualizar su catalogo", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Me.gridCatalogo = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnActualizar = New Infragistics.Win.Misc.UltraButton
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.statCatSelec = New System.Windows.Forms.StatusStrip
        Me.tStripProgBar = New System.Windows.Forms.ToolStripProgressBar
        Me.bindingCatalogo = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New MdlGeneralesEX.Catalogos
        CType(Me.gridCatalogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.statCatSelec.SuspendLayout()
        CType(Me.bindingCatalogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridCatalogo
        '
        Me.gridCatalogo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridCatalogo.DataSource = Me.bindingCatalogo
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridCatalogo.DisplayLayout.Appearance = Appearance14
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.gridCatalogo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridCatalogo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridCatalogo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance1.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderColor = System.Drawing.SystemColors.Window
        Me.gridCatalogo.DisplayLayout.GroupByBox.Appearance = Appearance1
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridCatalogo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.gridCatalogo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridCatalogo.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridCatalogo.DisplayLayout.Override.ActiveCellAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Highlight
        Appearance5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridCatalogo.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Me.gridCatalogo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridCatalogo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridCatalogo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridCatalogo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridCatalogo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridCatalogo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.gridCatalogo.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridCatalogo.DisplayLayout.Override.CellAppearance = Appearance9
        Me.gridCatalogo.DisplayLayout.Override.CellPadding = 0
        Me.gridCatalogo.DisplayLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.Contains
        Me.gridCatalogo.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.gridCatalogo.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance10.TextHAlignAsString = "Left"
        Me.gridCatalogo.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.gridCatalogo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridCatalogo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.gridCatalogo.DisplayLayout.Override.RowAppearance = Appearance11
        Me.gridCatalogo.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridCatalogo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.gridCatalogo.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.gridCatalogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridCatalogo.Location = New System.Drawing.Point(2, 43)
        Me.gridCatalogo.Name = "gridCatalogo"
        Me.gridCatalogo.Size = New System.Drawing.Size(575, 238)
        Me.gridCatalogo.TabIndex = 0
        Me.gridCatalogo.Text = "UltraGrid1"
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance15
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.MaxSurround
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnActualizar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(1, 1)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(576, 40)
        Me.grpBarraDeBotones.TabIndex = 35
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance13.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance13
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(540, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnCerrar.TabIndex = 35
        UltraToolTipInfo1.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo1)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnActualizar
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance7.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnActualizar.Appearance = Appearance7
        Me.tlbarBtnActualizar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnActualizar.Location = New System.Drawing.Point(4, 4)
        Me.tlbarBtnActualizar.Name = "tlbarBtnActualizar"
        Me.tlbarBtnActualizar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnActualizar.TabIndex = 34
        UltraToolTipInfo2.ToolTipText = "Si el registro no se encuentra, de click aquí para actualizar su catalogo"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnActualizar, UltraToolTipInfo2)
        Me.tlbarBtnActualizar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tooTipGeneral
        '
        Me.tooTipGeneral.ContainingControl = Me
        '
        'statCatSelec
        '
        Me.statCatSelec.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tStripProgBar})
        Me.statCatSelec.Location = New System.Drawing.Point(0, 284)
        Me.statCatSelec.Name = "statCatSelec"
        Me.statCatSelec.Size = New System.Drawing.Size(578, 22)
        Me.statCatSelec.TabIndex = 36
        Me.statCatSelec.Text = "StatusStrip1"
        '
        'tStripProgBar
        '
        Me.tStripProgBar.Name = "tStripProgBar"
        Me.tStripProgBar.Size = New System.Drawing.Size(100, 16)
        '
        'bindingCatalogo
        '
        Me.bindingCatalogo.DataSource = Me.Catalogos
        Me.bindingCatalogo.Position = 0
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConsultaSeleccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 306)
        Me.Controls.Add(Me.statCatSelec)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.gridCatalogo)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConsultaSeleccion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleccion de Catalogo"
        CType(Me.gridCatalogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.statCatSelec.ResumeLayout(False)
        Me.statCatSelec.PerformLayout()
        CType(Me.bindingCatalogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' The grid's DataSource is this BindingSource, whose DataSource is the Catalogos dataset, so
    ''' rows reach the grid only through Catalogos, shown in a PUERTOS band with four columns in a
    ''' fixed visible order.
    ''' </summary>
    Friend WithEvents bindingCatalogo As System.Windows.Forms.BindingSource
    Friend WithEvents Catalogos As MdlGeneralesEX.Catalogos
    ''' <summary>
    ''' The grid is read-only: adding, deleting and updating are turned off, but a filter row
    ''' defaults to Contains matching and header clicks allow sorting by several columns.
    ''' </summary>
    Friend WithEvents gridCatalogo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Its appearance swaps to a separate disabled image whenever the button is disabled, and its
    ''' tooltip is set through tooTipGeneral.
    ''' </summary>
    Friend WithEvents tlbarBtnActualizar As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' Its ContainingControl is the form itself, and it holds the tooltips of both toolbar buttons.
    ''' </summary>
    Friend WithEvents tooTipGeneral As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' Docked at the form's bottom, its only item is tStripProgBar.
    ''' </summary>
    Friend WithEvents statCatSelec As System.Windows.Forms.StatusStrip
    Friend WithEvents tStripProgBar As System.Windows.Forms.ToolStripProgressBar
End Class
