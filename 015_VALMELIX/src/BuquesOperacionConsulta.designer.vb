<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuquesOperacionConsulta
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuquesOperacionConsulta))
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ENCBUQUES", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDBUQUE")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRAFICO")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAVIERA")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MANIOBRISTA")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MUELLE")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("INICIOOP")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FINOP")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRANSACCION")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMMANIOBRISTA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMMUELLE")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBUQUE")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMNAVIERA")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IDENCABEZADO")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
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
        Me.GridConsulta = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DSOperacionBuquesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_OperacionBuques = New VALMELIX.DS_OperacionBuques
        Me.statusbar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.btnLimpiarLista = New System.Windows.Forms.Button
        Me.dtpFechaDeTermino = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.pbarProgreso = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.GridConsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSOperacionBuquesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_OperacionBuques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.dtpFechaDeTermino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.HeaderLine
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
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(755, 44)
        Me.grpBarraDeBotones.TabIndex = 31
        '
        'tlbFirmar
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.ImageBackground = My.Resources.Resources.firma32
        Me.tlbFirmar.Appearance = Appearance2
        Me.tlbFirmar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbFirmar.Location = New System.Drawing.Point(339, 4)
        Me.tlbFirmar.Name = "tlbFirmar"
        Me.tlbFirmar.Size = New System.Drawing.Size(32, 34)
        Me.tlbFirmar.TabIndex = 36
        Me.tlbFirmar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbFirmar.Visible = False
        '
        'tlbarBtnActualizar
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ImageBackground = My.Resources.Resources.actualizar32
        Appearance3.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnActualizar.Appearance = Appearance3
        Me.tlbarBtnActualizar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnActualizar.Location = New System.Drawing.Point(290, 4)
        Me.tlbarBtnActualizar.Name = "tlbarBtnActualizar"
        Me.tlbarBtnActualizar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnActualizar.TabIndex = 35
        Me.tlbarBtnActualizar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnActualizar.Visible = False
        '
        'tlbarBtnBuscar
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = My.Resources.Resources.Buscar32
        Appearance4.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.tlbarBtnBuscar.Appearance = Appearance4
        Me.tlbarBtnBuscar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnBuscar.Location = New System.Drawing.Point(4, 5)
        Me.tlbarBtnBuscar.Name = "tlbarBtnBuscar"
        Me.tlbarBtnBuscar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnBuscar.TabIndex = 34
        Me.tlbarBtnBuscar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ImageBackground = My.Resources.Resources.lists32
        Appearance5.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance5
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(246, 5)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnIncidencias.Visible = False
        '
        'tlbarBtnRechazar
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance6.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance6
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(207, 5)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(30, 32)
        Me.tlbarBtnRechazar.TabIndex = 31
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnRechazar.Visible = False
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.ImageBackground = My.Resources.Resources.Salir32
        Appearance7.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance7
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(719, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance8.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance8
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(39, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnImpresion.Visible = False
        '
        'tlbarBtnAprobar
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance9.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance9
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(168, 5)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnAprobar.Visible = False
        '
        'tlbarBtnNuevo
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance10.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance10.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance10.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance10
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(377, 3)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnNuevo.TabIndex = 27
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnNuevo.Visible = False
        '
        'tlbarBtnGrabar
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance11.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance11
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(416, 3)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnGrabar.Visible = False
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox1.Controls.Add(Me.GridConsulta)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(4, 129)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(746, 259)
        Me.UltraGroupBox1.TabIndex = 32
        Me.UltraGroupBox1.Text = "Viajes Consultados"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'GridConsulta
        '
        Me.GridConsulta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridConsulta.DataMember = "ENCBUQUES"
        Me.GridConsulta.DataSource = Me.DSOperacionBuquesBindingSource
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridConsulta.DisplayLayout.AddNewBox.Appearance = Appearance12
        Me.GridConsulta.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance13.ImageBackground = CType(resources.GetObject("Appearance13.ImageBackground"), System.Drawing.Image)
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance13.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridConsulta.DisplayLayout.AddNewBox.ButtonAppearance = Appearance13
        Me.GridConsulta.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridConsulta.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance14.BackColor = System.Drawing.Color.White
        Me.GridConsulta.DisplayLayout.Appearance = Appearance14
        Me.GridConsulta.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn7.Header.Caption = "Viaje"
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.Width = 45
        UltraGridColumn8.Header.Caption = "Tráfico"
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn8.Width = 57
        UltraGridColumn9.Header.Caption = "Naviera"
        UltraGridColumn9.Header.VisiblePosition = 6
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.Caption = "Maniobrista"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.Caption = "Muelle"
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.Caption = "F. Inicio Op."
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridColumn13.Header.Caption = "F. Fin Op."
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn13.Width = 81
        UltraGridColumn14.Header.VisiblePosition = 12
        UltraGridColumn14.Hidden = True
        UltraGridColumn2.Header.Caption = "Maniobrista"
        UltraGridColumn2.Header.VisiblePosition = 9
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 110
        UltraGridColumn3.Header.Caption = "Muelle"
        UltraGridColumn3.Header.VisiblePosition = 5
        UltraGridColumn3.Width = 133
        UltraGridColumn6.Header.Caption = "Buque"
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn4.Header.Caption = "Naviera"
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridColumn4.Width = 186
        UltraGridColumn5.Header.VisiblePosition = 13
        UltraGridColumn5.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn2, UltraGridColumn3, UltraGridColumn6, UltraGridColumn4, UltraGridColumn5})
        Me.GridConsulta.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance15.FontData.Name = "Trebuchet MS"
        Appearance15.FontData.SizeInPoints = 9.0!
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.TextHAlignAsString = "Right"
        Me.GridConsulta.DisplayLayout.CaptionAppearance = Appearance15
        Me.GridConsulta.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridConsulta.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridConsulta.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridConsulta.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridConsulta.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridConsulta.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridConsulta.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridConsulta.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Trebuchet MS"
        Appearance16.FontData.SizeInPoints = 10.0!
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance16.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance16.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance16.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridConsulta.DisplayLayout.GroupByBox.Appearance = Appearance16
        Me.GridConsulta.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridConsulta.DisplayLayout.MaxColScrollRegions = 1
        Me.GridConsulta.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridConsulta.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridConsulta.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridConsulta.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.GridConsulta.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridConsulta.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridConsulta.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridConsulta.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridConsulta.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.GridConsulta.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Transparent
        Appearance18.FontData.Name = "Verdana"
        Me.GridConsulta.DisplayLayout.Override.CellAppearance = Appearance18
        Appearance19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance19.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance19.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridConsulta.DisplayLayout.Override.CellButtonAppearance = Appearance19
        Me.GridConsulta.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridConsulta.DisplayLayout.Override.FilterCellAppearance = Appearance20
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridConsulta.DisplayLayout.Override.FilterClearButtonAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridConsulta.DisplayLayout.Override.FilterRowPromptAppearance = Appearance22
        Me.GridConsulta.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Trebuchet MS"
        Appearance23.FontData.SizeInPoints = 10.0!
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance23.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance23.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridConsulta.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.GridConsulta.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridConsulta.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsVista
        Appearance24.BorderColor = System.Drawing.Color.Transparent
        Me.GridConsulta.DisplayLayout.Override.RowAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.White
        Me.GridConsulta.DisplayLayout.Override.RowSelectorAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Transparent
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.GridConsulta.DisplayLayout.Override.SelectedCellAppearance = Appearance26
        Appearance27.BorderColor = System.Drawing.Color.Transparent
        Appearance27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance27.ImageBackground"), System.Drawing.Image)
        Appearance27.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance27.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridConsulta.DisplayLayout.Override.SelectedRowAppearance = Appearance27
        Me.GridConsulta.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridConsulta.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridConsulta.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance28.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance28.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance28
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance29.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance29
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance30.ImageBackground"), System.Drawing.Image)
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance30
        Appearance31.ImageBackground = CType(resources.GetObject("Appearance31.ImageBackground"), System.Drawing.Image)
        Appearance31.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance31
        Appearance32.ImageBackground = CType(resources.GetObject("Appearance32.ImageBackground"), System.Drawing.Image)
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance32
        Me.GridConsulta.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridConsulta.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.GridConsulta.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridConsulta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridConsulta.Location = New System.Drawing.Point(6, 20)
        Me.GridConsulta.Name = "GridConsulta"
        Me.GridConsulta.Size = New System.Drawing.Size(731, 230)
        Me.GridConsulta.TabIndex = 0
        Me.GridConsulta.Text = "Grid Caption Area"
        Me.GridConsulta.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DSOperacionBuquesBindingSource
        '
        Me.DSOperacionBuquesBindingSource.DataSource = Me.DS_OperacionBuques
        Me.DSOperacionBuquesBindingSource.Position = 0
        '
        'DS_OperacionBuques
        '
        Me.DS_OperacionBuques.DataSetName = "DS_OperacionBuques"
        Me.DS_OperacionBuques.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'statusbar
        '
        Me.statusbar.Location = New System.Drawing.Point(0, 426)
        Me.statusbar.Name = "statusbar"
        Me.statusbar.Size = New System.Drawing.Size(755, 25)
        Me.statusbar.TabIndex = 33
        Me.statusbar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox2.Controls.Add(Me.btnLimpiarLista)
        Me.UltraGroupBox2.Controls.Add(Me.dtpFechaDeTermino)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox2.Controls.Add(Me.dtpFechaDeInicio)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(4, 52)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(746, 71)
        Me.UltraGroupBox2.TabIndex = 34
        Me.UltraGroupBox2.Text = "Filtro de Consulta"
        '
        'btnLimpiarLista
        '
        Me.btnLimpiarLista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiarLista.Location = New System.Drawing.Point(663, 16)
        Me.btnLimpiarLista.Name = "btnLimpiarLista"
        Me.btnLimpiarLista.Size = New System.Drawing.Size(75, 25)
        Me.btnLimpiarLista.TabIndex = 35
        Me.btnLimpiarLista.Text = "Limpiar Lista"
        Me.btnLimpiarLista.UseVisualStyleBackColor = True
        '
        'dtpFechaDeTermino
        '
        Me.dtpFechaDeTermino.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaDeTermino.DateButtons.Add(DateButton1)
        Me.dtpFechaDeTermino.Location = New System.Drawing.Point(116, 42)
        Me.dtpFechaDeTermino.Name = "dtpFechaDeTermino"
        Me.dtpFechaDeTermino.NonAutoSizeHeight = 21
        Me.dtpFechaDeTermino.Size = New System.Drawing.Size(136, 21)
        Me.dtpFechaDeTermino.TabIndex = 8
        Me.dtpFechaDeTermino.Value = ""
        '
        'UltraLabel3
        '
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(17, 44)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(96, 14)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Fecha de Termino"
        '
        'dtpFechaDeInicio
        '
        Me.dtpFechaDeInicio.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaDeInicio.DateButtons.Add(DateButton2)
        Me.dtpFechaDeInicio.Location = New System.Drawing.Point(116, 17)
        Me.dtpFechaDeInicio.Name = "dtpFechaDeInicio"
        Me.dtpFechaDeInicio.NonAutoSizeHeight = 21
        Me.dtpFechaDeInicio.Size = New System.Drawing.Size(136, 21)
        Me.dtpFechaDeInicio.TabIndex = 7
        Me.dtpFechaDeInicio.Value = ""
        '
        'UltraLabel2
        '
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(17, 17)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(81, 14)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Fecha de Inicio"
        '
        'pbarProgreso
        '
        Me.pbarProgreso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbarProgreso.Location = New System.Drawing.Point(12, 394)
        Me.pbarProgreso.Maximum = 16
        Me.pbarProgreso.Name = "pbarProgreso"
        Me.pbarProgreso.Size = New System.Drawing.Size(145, 25)
        Me.pbarProgreso.Step = 1
        Me.pbarProgreso.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.pbarProgreso.TabIndex = 35
        Me.pbarProgreso.Text = "[Formatted]"
        '
        'BuquesOperacionConsulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(755, 451)
        Me.Controls.Add(Me.pbarProgreso)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.statusbar)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BuquesOperacionConsulta"
        Me.Text = "Consulta de información estadistica"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        CType(Me.GridConsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSOperacionBuquesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_OperacionBuques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.dtpFechaDeTermino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents statusbar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents tlbFirmar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents btnLimpiarLista As System.Windows.Forms.Button
    Friend WithEvents dtpFechaDeTermino As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DSOperacionBuquesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_OperacionBuques As VALMELIX.DS_OperacionBuques
    Friend WithEvents pbarProgreso As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents GridConsulta As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
