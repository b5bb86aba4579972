<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuquesDetalle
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
        Me.components = New System.ComponentModel.Container
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BUQUES", -1)
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BUQUE")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESC_BUQUE")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PAIS")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPO_BUQ")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CALADO")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESLORA")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRB")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MANGA")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUNTAL")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NUM_SERIE")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NUMERAL")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRN")
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnBuscar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.gridConsulta = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.BUQUESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos
        Me.grpStatusBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.grpFiltro = New Infragistics.Win.Misc.UltraGroupBox
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.gridConsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUQUESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance29
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnBuscar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(842, 44)
        Me.grpBarraDeBotones.TabIndex = 31
        '
        'tlbarBtnBuscar
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance27.ImageBackground = My.Resources.Resources.Buscar32
        Appearance27.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.tlbarBtnBuscar.Appearance = Appearance27
        Me.tlbarBtnBuscar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.tlbarBtnBuscar.Location = New System.Drawing.Point(12, 3)
        Me.tlbarBtnBuscar.Name = "tlbarBtnBuscar"
        Me.tlbarBtnBuscar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnBuscar.TabIndex = 34
        Me.tlbarBtnBuscar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnBuscar.Visible = False
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance28.ImageBackground = My.Resources.Resources.Salir32
        Appearance28.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance28
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(806, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance30.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance30.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance30
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(50, 3)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo.Controls.Add(Me.gridConsulta)
        Me.grpCuerpo.Location = New System.Drawing.Point(3, 120)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(835, 361)
        Me.grpCuerpo.TabIndex = 32
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Standard
        '
        'gridConsulta
        '
        Me.gridConsulta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridConsulta.DataSource = Me.BUQUESBindingSource
        UltraGridBand3.CardView = True
        UltraGridColumn36.Header.VisiblePosition = 0
        UltraGridColumn36.Hidden = True
        UltraGridColumn37.Header.Fixed = True
        UltraGridColumn37.Header.VisiblePosition = 1
        UltraGridColumn38.Header.VisiblePosition = 2
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.Header.VisiblePosition = 3
        UltraGridColumn40.Header.VisiblePosition = 4
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.Header.VisiblePosition = 5
        UltraGridColumn42.Header.VisiblePosition = 6
        UltraGridColumn43.Header.VisiblePosition = 7
        UltraGridColumn44.Header.VisiblePosition = 8
        UltraGridColumn45.Header.VisiblePosition = 9
        UltraGridColumn46.Header.VisiblePosition = 10
        UltraGridColumn47.Header.VisiblePosition = 11
        UltraGridColumn48.Header.VisiblePosition = 12
        UltraGridColumn49.Header.VisiblePosition = 13
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49})
        Me.gridConsulta.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.gridConsulta.DisplayLayout.MaxColScrollRegions = 1
        Me.gridConsulta.DisplayLayout.MaxRowScrollRegions = 1
        Me.gridConsulta.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridConsulta.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridConsulta.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridConsulta.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridConsulta.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridConsulta.DisplayLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.Contains
        Me.gridConsulta.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Me.gridConsulta.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridConsulta.DisplayLayout.Override.RowFilterAction = Infragistics.Win.UltraWinGrid.RowFilterAction.AppearancesOnly
        Me.gridConsulta.DisplayLayout.Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand
        Me.gridConsulta.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridConsulta.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridConsulta.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridConsulta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridConsulta.Location = New System.Drawing.Point(9, 14)
        Me.gridConsulta.Name = "gridConsulta"
        Me.gridConsulta.Size = New System.Drawing.Size(818, 341)
        Me.gridConsulta.TabIndex = 5
        Me.gridConsulta.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'BUQUESBindingSource
        '
        Me.BUQUESBindingSource.DataMember = "BUQUES"
        Me.BUQUESBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpStatusBar
        '
        Me.grpStatusBar.Location = New System.Drawing.Point(0, 482)
        Me.grpStatusBar.Name = "grpStatusBar"
        Me.grpStatusBar.Size = New System.Drawing.Size(842, 25)
        Me.grpStatusBar.TabIndex = 33
        Me.grpStatusBar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.OutlookGroupBar
        '
        'grpFiltro
        '
        Me.grpFiltro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpFiltro.Location = New System.Drawing.Point(3, 50)
        Me.grpFiltro.Name = "grpFiltro"
        Me.grpFiltro.Size = New System.Drawing.Size(835, 64)
        Me.grpFiltro.TabIndex = 34
        Me.grpFiltro.Text = "Filtro de Consulta"
        '
        'BuquesDetalle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(842, 507)
        Me.Controls.Add(Me.grpFiltro)
        Me.Controls.Add(Me.grpStatusBar)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BuquesDetalle"
        Me.Text = "Información de Buques"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo.ResumeLayout(False)
        CType(Me.gridConsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUQUESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFiltro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnBuscar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents grpStatusBar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents grpFiltro As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents gridConsulta As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents BUQUESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Catalogos As VALMELIX.Catalogos
End Class
