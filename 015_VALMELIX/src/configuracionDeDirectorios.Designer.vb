<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configuracionDeDirectorios
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Salir del Módulo de Firmantes", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Cambios", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("directorios", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nombre", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("directorio")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("habilitar")
        Dim ToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si desea que se guarde en automático", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim ToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Id de Usuario", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Ubicación en Disco de Certificado digital", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.gridDirectorios = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DirectoriosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_configuracionLocal = New VALMELIX.DS_configuracionLocal
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkHabilitar = New System.Windows.Forms.CheckBox
        Me.btnBuscarDirectorios = New Infragistics.Win.Misc.UltraButton
        Me.txtNombre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblNombre = New Infragistics.Win.Misc.UltraLabel
        Me.txtDirectorio = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDirectorio = New Infragistics.Win.Misc.UltraLabel
        Me.btnAgregarDetalle = New System.Windows.Forms.Button
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.StatusBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.gridDirectorios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DirectoriosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_configuracionLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirectorio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance3
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularSolid
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(636, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = Global.VALMELIX.My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance4
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(601, 5)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        ToolTipInfo7.ToolTipText = "Salir del Módulo de Firmantes"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnCerrar, ToolTipInfo7)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ImageBackground = Global.VALMELIX.My.Resources.Resources.GuardarA32
        Me.tlbarBtnGrabar.Appearance = Appearance5
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(7, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 0
        ToolTipInfo8.ToolTipText = "Guardar Cambios"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnGrabar, ToolTipInfo8)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'gridDirectorios
        '
        Me.gridDirectorios.DataSource = Me.DirectoriosBindingSource
        Me.gridDirectorios.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 128
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 406
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 57
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.gridDirectorios.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.gridDirectorios.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.gridDirectorios.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridDirectorios.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridDirectorios.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridDirectorios.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridDirectorios.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridDirectorios.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridDirectorios.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridDirectorios.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.gridDirectorios.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.gridDirectorios.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridDirectorios.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControlOnLastCell
        Me.gridDirectorios.DisplayLayout.UseFixedHeaders = True
        Me.gridDirectorios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridDirectorios.Location = New System.Drawing.Point(12, 193)
        Me.gridDirectorios.Name = "gridDirectorios"
        Me.gridDirectorios.Size = New System.Drawing.Size(612, 168)
        Me.gridDirectorios.TabIndex = 33
        '
        'DirectoriosBindingSource
        '
        Me.DirectoriosBindingSource.DataMember = "directorios"
        Me.DirectoriosBindingSource.DataSource = Me.DS_configuracionLocal
        '
        'DS_configuracionLocal
        '
        Me.DS_configuracionLocal.DataSetName = "DS_configuracionLocal"
        Me.DS_configuracionLocal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox1.Controls.Add(Me.chkHabilitar)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarDirectorios)
        Me.UltraGroupBox1.Controls.Add(Me.txtNombre)
        Me.UltraGroupBox1.Controls.Add(Me.lblNombre)
        Me.UltraGroupBox1.Controls.Add(Me.txtDirectorio)
        Me.UltraGroupBox1.Controls.Add(Me.lblDirectorio)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 51)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(612, 105)
        Me.UltraGroupBox1.TabIndex = 1
        Me.UltraGroupBox1.Text = "Datos de Configuración de Directorios de Trabajo"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'chkHabilitar
        '
        Me.chkHabilitar.BackColor = System.Drawing.Color.Transparent
        Me.chkHabilitar.Location = New System.Drawing.Point(115, 81)
        Me.chkHabilitar.Name = "chkHabilitar"
        Me.chkHabilitar.Size = New System.Drawing.Size(265, 18)
        Me.chkHabilitar.TabIndex = 47
        Me.chkHabilitar.Text = "¿Desea Habilitar el guardado en automático?"
        ToolTipInfo1.ToolTipText = "Si desea que se guarde en automático"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.chkHabilitar, ToolTipInfo1)
        Me.chkHabilitar.UseVisualStyleBackColor = False
        '
        'btnBuscarDirectorios
        '
        Me.btnBuscarDirectorios.Location = New System.Drawing.Point(513, 49)
        Me.btnBuscarDirectorios.Name = "btnBuscarDirectorios"
        Me.btnBuscarDirectorios.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarDirectorios.TabIndex = 46
        Me.btnBuscarDirectorios.Text = "?"
        '
        'txtNombre
        '
        Me.txtNombre.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombre.Enabled = False
        Me.txtNombre.Location = New System.Drawing.Point(115, 20)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ShowOverflowIndicator = True
        Me.txtNombre.Size = New System.Drawing.Size(234, 21)
        Me.txtNombre.TabIndex = 1
        ToolTipInfo2.ToolTipText = "Id de Usuario"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNombre, ToolTipInfo2)
        '
        'lblNombre
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.lblNombre.Appearance = Appearance1
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Location = New System.Drawing.Point(6, 24)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(59, 14)
        Me.lblNombre.TabIndex = 43
        Me.lblNombre.Text = "Nombre ID"
        '
        'txtDirectorio
        '
        Me.txtDirectorio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDirectorio.Enabled = False
        Me.txtDirectorio.Location = New System.Drawing.Point(115, 50)
        Me.txtDirectorio.Name = "txtDirectorio"
        Me.txtDirectorio.ShowOverflowIndicator = True
        Me.txtDirectorio.Size = New System.Drawing.Size(397, 21)
        Me.txtDirectorio.TabIndex = 2
        ToolTipInfo3.ToolTipText = "Ubicación en Disco de Certificado digital"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtDirectorio, ToolTipInfo3)
        '
        'lblDirectorio
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lblDirectorio.Appearance = Appearance2
        Me.lblDirectorio.AutoSize = True
        Me.lblDirectorio.Location = New System.Drawing.Point(6, 53)
        Me.lblDirectorio.Name = "lblDirectorio"
        Me.lblDirectorio.Size = New System.Drawing.Size(107, 14)
        Me.lblDirectorio.TabIndex = 3
        Me.lblDirectorio.Text = "Directorio a Guardar"
        '
        'btnAgregarDetalle
        '
        Me.btnAgregarDetalle.Location = New System.Drawing.Point(13, 162)
        Me.btnAgregarDetalle.Name = "btnAgregarDetalle"
        Me.btnAgregarDetalle.Size = New System.Drawing.Size(75, 25)
        Me.btnAgregarDetalle.TabIndex = 10
        Me.btnAgregarDetalle.Text = "Actualizar"
        Me.btnAgregarDetalle.UseVisualStyleBackColor = True
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 362)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(636, 25)
        Me.StatusBar.TabIndex = 37
        Me.StatusBar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'configuracionDeDirectorios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(636, 387)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.btnAgregarDetalle)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.gridDirectorios)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "configuracionDeDirectorios"
        Me.Text = "Configuracion de Directorios"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.gridDirectorios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DirectoriosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_configuracionLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirectorio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents gridDirectorios As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtDirectorio As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDirectorio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNombre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnAgregarDetalle As System.Windows.Forms.Button
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents StatusBar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents btnBuscarDirectorios As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DirectoriosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_configuracionLocal As VALMELIX.DS_configuracionLocal
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents chkHabilitar As System.Windows.Forms.CheckBox
End Class
