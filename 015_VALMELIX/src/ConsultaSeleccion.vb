Imports System.Data
Imports Infragistics.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in Finally so it still runs if disposing the components throws.
        Try
            ' Components are disposed only on an explicit Dispose call; on the finalizer path
            ' (disposing False) they are left alone, since managed objects may already have been
            ' finalized.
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
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si el registro no se encuentra, de click aquí para actualizar su catalogo", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.gridCatalogo = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnActualizar = New Infragistics.Win.Misc.UltraButton
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.statCatSelec = New System.Windows.Forms.StatusStrip
        Me.tStripProgBar = New System.Windows.Forms.ToolStripProgressBar
        Me.bindingCatalogo = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos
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
        Me.gridCatalogo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridCatalogo.DataSource = Me.bindingCatalogo
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridCatalogo.DisplayLayout.Appearance = Appearance1
        Me.gridCatalogo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridCatalogo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.gridCatalogo.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridCatalogo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.gridCatalogo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridCatalogo.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridCatalogo.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridCatalogo.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.gridCatalogo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridCatalogo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridCatalogo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridCatalogo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridCatalogo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridCatalogo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.gridCatalogo.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridCatalogo.DisplayLayout.Override.CellAppearance = Appearance32
        Me.gridCatalogo.DisplayLayout.Override.CellPadding = 0
        Me.gridCatalogo.DisplayLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.Contains
        Me.gridCatalogo.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance2.BackColor = System.Drawing.SystemColors.Control
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.gridCatalogo.DisplayLayout.Override.GroupByRowAppearance = Appearance2
        Appearance4.TextHAlignAsString = "Left"
        Me.gridCatalogo.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.gridCatalogo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridCatalogo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.Color.Silver
        Me.gridCatalogo.DisplayLayout.Override.RowAppearance = Appearance6
        Me.gridCatalogo.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFixed
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridCatalogo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance7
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
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance25
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Rectangular1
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
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance8
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(540, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnCerrar.TabIndex = 35
        UltraToolTipInfo9.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo9)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnActualizar
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance3.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnActualizar.Appearance = Appearance3
        Me.tlbarBtnActualizar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003
        Me.tlbarBtnActualizar.Location = New System.Drawing.Point(4, 4)
        Me.tlbarBtnActualizar.Name = "tlbarBtnActualizar"
        Me.tlbarBtnActualizar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnActualizar.TabIndex = 34
        UltraToolTipInfo4.ToolTipText = "Si el registro no se encuentra, de click aquí para actualizar su catalogo"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnActualizar, UltraToolTipInfo4)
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
    ''' Stands between the grid and whichever dataset Init picks; the grid is bound to it once in
    ''' InitializeComponent, so Init only swaps this source's DataSource and DataMember.
    ''' </summary>
    Friend WithEvents bindingCatalogo As System.Windows.Forms.BindingSource
    Friend WithEvents Catalogos As VALMELIX.Catalogos
    Friend WithEvents gridCatalogo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnActualizar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tooTipGeneral As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents statCatSelec As System.Windows.Forms.StatusStrip
    Friend WithEvents tStripProgBar As System.Windows.Forms.ToolStripProgressBar

    Dim gcolRetorno As New Collection
    ''' <summary>
    ''' Table name for the grid, set by Init and used near its end as the DataMember.
    ''' </summary>
    Dim gstrCatalogo As String
    Public gcolValoresDeRetorno As New Collection
    ''' <summary>
    ''' Grid row count taken at the end of Init; zero when no source was bound, and it decides
    ''' whether the refresh button is enabled.
    ''' </summary>
    Public gintNumRegistros As Integer
    ''' <summary>
    ''' These three typed datasets are filled from clientes.xml, empleadoaduanal.xml and
    ''' transportistas.xml in the startup folder when Init picks the matching source type.
    ''' </summary>
    Public dsclientes As New DS_ClientesLocales
    Public gdsempleadosAA As New DS_EmpleadoAduanalLocal
    Private gdsTransportistas As New DS_TransportistaLocal
    Private gstrFiltroParentID As String

    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so its Length can be read before anything is
    ''' assigned.
    ''' </summary>
    Public glstDocumentos() As clDocumento = {}



    ''' <summary>
    ''' Bound as it stands for the DS_EDICONTROL type, with no file read like the local types.
    ''' </summary>
    Private dsEdC As New DS_EdiControl
    Private ppstrFiltro1 As String = ""

    Private pVariantePassword = ""

    ''' <summary>
    ''' Call before showing the form. Pass "WS" as the origin to refresh from the service first.
    ''' pstrTipoDS then picks the data source, and pstrCatalogo becomes the table bound to the grid.
    ''' </summary>
    Public Sub Init(ByVal pstrCatalogo As String, ByVal pstrOrigen As String, ByVal pstrFiltroID As String, ByVal pstrFiltroID2 As String, ByVal pstrTipoDS As String, ByVal pstrTipoconsulta As String, ByVal pstrParentID As String, Optional pobjFiltro As Object = Nothing)
        ' Stored first because the binding step at the end of Init reads gstrCatalogo.
        gstrCatalogo = pstrCatalogo
        gstrFiltroParentID = pstrParentID
        ppstrFiltro1 = pstrFiltroID

        ' The service refresh runs before any binding, so the branches below bind whatever these
        ' calls load; CATALOGOS and DS_EDICONTROL take the two filter IDs and the query type, and
        ' every other type takes the catalogue name and filter object.
        If pstrOrigen = "WS" Then
            If pstrTipoDS = "CATALOGOS" Or pstrTipoDS = "DS_EDICONTROL" Then
                actualizaDataSetDeCatalogos(pstrFiltroID, pstrFiltroID2, pstrTipoconsulta)
            Else
                actualizaDataSet(pstrTipoDS, pstrCatalogo, pobjFiltro)
            End If

        End If
        ' Equals is an exact, case-sensitive comparison, so type names must match as written.
        If pstrTipoDS.Equals(PAR_ControlMensajes.DataSetTipoClientes) Then

            ' The source is cleared before the file check, so if the file is missing nothing is
            ' bound and column setup below is skipped.
            Me.bindingCatalogo.DataSource = Nothing
            If existeArchivo(Application.StartupPath & "\clientes.xml") = True Then
                ' IgnoreSchema loads the rows into the typed dataset's own tables and drops any
                ' inline schema in the file.
                dsclientes.ReadXml(Application.StartupPath & "\clientes.xml", XmlReadMode.IgnoreSchema)

                bindingCatalogo.DataSource = dsclientes
            End If
        ElseIf pstrTipoDS.Equals("EMPLEADO_AA") Then

            ' Same clear, check and load steps as the clients branch, here for
            ' empleadoaduanal.xml.
            Me.bindingCatalogo.DataSource = Nothing
            If existeArchivo(Application.StartupPath & "\empleadoaduanal.xml") = True Then
                gdsempleadosAA.ReadXml(Application.StartupPath & "\empleadoaduanal.xml", XmlReadMode.IgnoreSchema)

                bindingCatalogo.DataSource = gdsempleadosAA
            End If
        ElseIf pstrTipoDS.Equals("CHOFERES") Then
            ' Same steps again for transportistas.xml.
            Me.bindingCatalogo.DataSource = Nothing
            If existeArchivo(Application.StartupPath & "\transportistas.xml") = True Then
                gdsTransportistas.ReadXml(Application.StartupPath & "\transportistas.xml", XmlReadMode.IgnoreSchema)

                bindingCatalogo.DataSource = gdsTransportistas
            End If
        ElseIf pstrTipoDS.Equals("DS_EDICONTROL") Then
            Me.bindingCatalogo.DataSource = dsEdC
        Else
            If pstrTipoDS.Equals("DS_CatalogosEJB") Then
                bindingCatalogo.DataSource = gdsX
                bindingCatalogo.DataMember = gstrCatalogo
            Else
                If pstrTipoDS = "CATALOGOS" Then
                    bindingCatalogo.DataSource = FPrincipal.DS_CATALOGOS
                Else
                    ' This branch never clears the source, so when gdsX is Nothing the source set
                    ' earlier stays bound.
                    actualizaDataSet(pstrTipoDS, pstrCatalogo, pobjFiltro)
                    If gdsX IsNot Nothing Then
                        bindingCatalogo.DataSource = gdsX
                    End If
                End If

            End If
        End If
        ' This catalogue name has no table of its own and is shown from the BUQUESPROGRAMADOS
        ' table. Every other name is used directly as the table name.
        If pstrCatalogo.Equals("BUQUESPROGRAMADOS_ATRACADOS") Then
            ' For example, type "CATALOGOS" with catalogue "BUQUESPROGRAMADOS_ATRACADOS" binds
            ' FPrincipal.DS_CATALOGOS and shows its BUQUESPROGRAMADOS table.
            bindingCatalogo.DataMember = "BUQUESPROGRAMADOS"
        Else
            ' This also replaces the DataMember set in the DS_CatalogosEJB branch.
            bindingCatalogo.DataMember = gstrCatalogo
        End If

        ' The source is Nothing here when a file branch found no file, or when the DS_CatalogosEJB
        ' branch bound a gdsX that was Nothing.
        If bindingCatalogo.DataSource IsNot Nothing Then
            configurarColumnas()
        End If

        ' Taken after binding, so the count is zero when no source was bound.
        gintNumRegistros = gridCatalogo.Rows.Count
        ' Disabled first so a previous Init call cannot leave it enabled for an empty grid.
        tlbarBtnActualizar.Enabled = False
        ' The refresh button stays disabled when the grid shows no rows.
        If Me.gintNumRegistros > 0 Then
            tlbarBtnActualizar.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Enables and shows the refresh button only for origin "DS"; unlike Init, it ignores the row
    ''' count.
    ''' </summary>
    Private Sub habilitaBotones(ByVal pstrOrigen As String)
        tlbarBtnActualizar.Enabled = False
        ' Any origin other than "DS" disables the button but leaves its visibility unchanged.
        If pstrOrigen = "DS" Then
            tlbarBtnActualizar.Enabled = True
            tlbarBtnActualizar.Visible = True
        End If
    End Sub

End Class
