Partial Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoAvisoArribo))
        Dim UltraToolTipInfo20 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cancelar Aviso de Arribo", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo21 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rectificar/Modificar Aviso de Arribo", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo22 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Deshacer cambios", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo23 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Copiar Documento, utilice para no escribir todo nuevamente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo24 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento adelante", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo25 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento atrás", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo26 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Autoasignar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo27 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Incidencias del Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo28 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rechazar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo29 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo30 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Imprimir Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo31 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Firmar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo32 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Crear Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo33 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAprobar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(4, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(510, 49)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnCancelar
        '
        Appearance122.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance122.ImageBackground = My.Resources.Resources.Cerrar32
        Appearance122.ImageBackgroundDisabled = CType(resources.GetObject("Appearance122.ImageBackgroundDisabled"), System.Drawing.Image)
        Me.tlbarBtnCancelar.Appearance = Appearance122
        Me.tlbarBtnCancelar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnCancelar.Enabled = False
        Me.tlbarBtnCancelar.Location = New System.Drawing.Point(361, 4)
        Me.tlbarBtnCancelar.Name = "tlbarBtnCancelar"
        Me.tlbarBtnCancelar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnCancelar.TabIndex = 45
        UltraToolTipInfo20.ToolTipText = "Cancelar Aviso de Arribo"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCancelar, UltraToolTipInfo20)
        Me.tlbarBtnCancelar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRectificar
        '
        Appearance133.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance133.ImageBackground = My.Resources.Resources.rectificar32
        Appearance133.ImageBackgroundDisabled = My.Resources.Resources.rectificarDisable32
        Me.tlbarBtnRectificar.Appearance = Appearance133
        Me.tlbarBtnRectificar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnRectificar.Enabled = False
        Me.tlbarBtnRectificar.Location = New System.Drawing.Point(324, 4)
        Me.tlbarBtnRectificar.Name = "tlbarBtnRectificar"
        Me.tlbarBtnRectificar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnRectificar.TabIndex = 44
        UltraToolTipInfo21.ToolTipText = "Rectificar/Modificar Aviso de Arribo"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRectificar, UltraToolTipInfo21)
        Me.tlbarBtnRectificar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnDesHacer
        '
        Appearance134.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance134.ImageBackground = My.Resources.Resources.actualizar32
        Appearance134.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnDesHacer.Appearance = Appearance134
        Me.tlbarBtnDesHacer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnDesHacer.Enabled = False
        Me.tlbarBtnDesHacer.Location = New System.Drawing.Point(398, 4)
        Me.tlbarBtnDesHacer.Name = "tlbarBtnDesHacer"
        Me.tlbarBtnDesHacer.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnDesHacer.TabIndex = 8
        UltraToolTipInfo22.ToolTipText = "Deshacer cambios"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDesHacer, UltraToolTipInfo22)
        Me.tlbarBtnDesHacer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCopiarDocumento
        '
        Appearance135.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance135.ImageBackground = My.Resources.Resources.editcopy
        Appearance135.ImageBackgroundDisabled = My.Resources.Resources.editcopyDisable
        Me.tlbarBtnCopiarDocumento.Appearance = Appearance135
        Me.tlbarBtnCopiarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnCopiarDocumento.Location = New System.Drawing.Point(287, 4)
        Me.tlbarBtnCopiarDocumento.Name = "tlbarBtnCopiarDocumento"
        Me.tlbarBtnCopiarDocumento.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnCopiarDocumento.TabIndex = 7
        UltraToolTipInfo23.ToolTipText = "Copiar Documento, utilice para no escribir todo nuevamente"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCopiarDocumento, UltraToolTipInfo23)
        Me.tlbarBtnCopiarDocumento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnDer
        '
        Appearance136.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance136.ImageBackground = My.Resources.Resources.arrow_right
        Appearance136.ImageBackgroundDisabled = My.Resources.Resources.arrow_rightDisable
        Me.tlbarBtnDer.Appearance = Appearance136
        Me.tlbarBtnDer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnDer.Location = New System.Drawing.Point(456, 11)
        Me.tlbarBtnDer.Name = "tlbarBtnDer"
        Me.tlbarBtnDer.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnDer.TabIndex = 10
        UltraToolTipInfo24.ToolTipText = "Un documento adelante"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDer, UltraToolTipInfo24)
        Me.tlbarBtnDer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIzq
        '
        Appearance137.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance137.ImageBackground = My.Resources.Resources.arrow_left
        Appearance137.ImageBackgroundDisabled = My.Resources.Resources.arrow_leftDisable
        Me.tlbarBtnIzq.Appearance = Appearance137
        Me.tlbarBtnIzq.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnIzq.Location = New System.Drawing.Point(434, 11)
        Me.tlbarBtnIzq.Name = "tlbarBtnIzq"
        Me.tlbarBtnIzq.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnIzq.TabIndex = 9
        UltraToolTipInfo25.ToolTipText = "Un documento atrás"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIzq, UltraToolTipInfo25)
        Me.tlbarBtnIzq.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAutoasignar
        '
        Appearance138.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance138.ImageBackground = My.Resources.Resources.AutoAsignado32
        Appearance138.ImageBackgroundDisabled = My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = Appearance138
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(245, 4)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 6
        UltraToolTipInfo26.ToolTipText = "Autoasignar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAutoasignar, UltraToolTipInfo26)
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        Appearance139.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance139.ImageBackground = My.Resources.Resources.lists32
        Appearance139.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance139
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(204, 4)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnIncidencias.TabIndex = 5
        UltraToolTipInfo27.ToolTipText = "Incidencias del Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIncidencias, UltraToolTipInfo27)
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRechazar
        '
        Appearance140.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance140.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance140.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance140
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(165, 4)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnRechazar.TabIndex = 4
        UltraToolTipInfo28.ToolTipText = "Rechazar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRechazar, UltraToolTipInfo28)
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance141.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance141.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance141
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(475, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 11
        UltraToolTipInfo29.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo29)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance142.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance142.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance142.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance142
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(84, 4)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnImpresion.TabIndex = 2
        UltraToolTipInfo30.ToolTipText = "Imprimir Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, UltraToolTipInfo30)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAprobar
        '
        Appearance143.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance143.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance143.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance143
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(126, 4)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAprobar.TabIndex = 3
        UltraToolTipInfo31.ToolTipText = "Firmar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAprobar, UltraToolTipInfo31)
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnNuevo
        '
        Appearance144.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance144.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance144.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance144.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Appearance144.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance144
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 4)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnNuevo.TabIndex = 0
        UltraToolTipInfo32.ToolTipText = "Crear Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnNuevo, UltraToolTipInfo32)
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance145.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance145.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance145.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance145
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXP
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(42, 4)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnGrabar.TabIndex = 1
        UltraToolTipInfo33.ToolTipText = "Guardar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo33)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.lblEstadoDocumento)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.lblEmisorDocumento)
        Me.grpEncabezado.Controls.Add(Me.lblFCreacionDocumento)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.lblCodigoDocumento)
        Me.grpEncabezado.Location = New System.Drawing.Point(7, 42)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(508, 70)
        Me.grpEncabezado.TabIndex = 1
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 18)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        Me.dtpFechaDeCreacion.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 43)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 1
        Me.txtEstado.Text = "Elaboracion"
        '
        'lblEstadoDocumento
        '
        Me.lblEstadoDocumento.Location = New System.Drawing.Point(9, 47)
        Me.lblEstadoDocumento.Name = "lblEstadoDocumento"
        Me.lblEstadoDocumento.Size = New System.Drawing.Size(52, 17)
        Me.lblEstadoDocumento.TabIndex = 7
        Me.lblEstadoDocumento.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 43)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 3
        Me.txtEmisor.Text = "Juan Perez"
        '
        'lblEmisorDocumento
        '
        Me.lblEmisorDocumento.Location = New System.Drawing.Point(227, 47)
        Me.lblEmisorDocumento.Name = "lblEmisorDocumento"
        Me.lblEmisorDocumento.Size = New System.Drawing.Size(45, 17)
        Me.lblEmisorDocumento.TabIndex = 5
        Me.lblEmisorDocumento.Text = "Emisor"
        '
        'lblFCreacionDocumento
        '
        Me.lblFCreacionDocumento.Location = New System.Drawing.Point(227, 23)
        Me.lblFCreacionDocumento.Name = "lblFCreacionDocumento"
        Me.lblFCreacionDocumento.Size = New System.Drawing.Size(89, 18)
        Me.lblFCreacionDocumento.TabIndex = 2
        Me.lblFCreacionDocumento.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 18)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'lblCodigoDocumento
        '
        Me.lblCodigoDocumento.Location = New System.Drawing.Point(8, 23)
        Me.lblCodigoDocumento.Name = "lblCodigoDocumento"
        Me.lblCodigoDocumento.Size = New System.Drawing.Size(43, 16)
        Me.lblCodigoDocumento.TabIndex = 0
        Me.lblCodigoDocumento.Text = "Codigo"
        '
        'tooTipGeneral
        '
        Me.tooTipGeneral.ContainingControl = Me
        '
        'errorProviderAvisoArribo
        '
        Me.errorProviderAvisoArribo.ContainerControl = Me
        '
        'grpCuerpo4
        '
        Me.grpCuerpo4.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.grpCuerpo4.Controls.Add(Me.tabPageCargaImpo)
        Me.grpCuerpo4.Controls.Add(Me.tabPageCargaExpo)
        Me.grpCuerpo4.Controls.Add(Me.tabPageCargaCabotajeEntrada)
        Me.grpCuerpo4.Controls.Add(Me.tabPageCargaCabotajeSalida)
        Me.grpCuerpo4.Location = New System.Drawing.Point(7, 543)
        Me.grpCuerpo4.Name = "grpCuerpo4"
        Me.grpCuerpo4.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.grpCuerpo4.Size = New System.Drawing.Size(508, 160)
        Me.grpCuerpo4.TabIndex = 5
        UltraTab5.TabPage = Me.tabPageCargaImpo
        UltraTab5.Text = "Importación"
        UltraTab6.TabPage = Me.tabPageCargaExpo
        UltraTab6.Text = "Exportación"
        UltraTab7.TabPage = Me.tabPageCargaCabotajeEntrada
        UltraTab7.Text = "Cabotaje de Entrada"
        UltraTab8.TabPage = Me.tabPageCargaCabotajeSalida
        UltraTab8.Text = "Cabotaje de Salida"
        Me.grpCuerpo4.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab6, UltraTab7, UltraTab8})
        Me.grpCuerpo4.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(506, 137)
        '
        'documentoAvisoArribo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(519, 709)
        Me.Controls.Add(Me.grpCuerpo4)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo2)
        Me.Controls.Add(Me.grpCuerpo3)
        Me.Controls.Add(Me.grpCuerpo1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Name = "documentoAvisoArribo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documento Aviso de Arribo"
        Me.tabPageOperaciones.ResumeLayout(False)
        CType(Me.gridSeleccion_Operaciones_Buque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUQUEOPERACIONSELECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AuxDoctoAvisoArribo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridOperacionesBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUQUESOPERACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageManiobristas.ResumeLayout(False)
        CType(Me.gridManiobrista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPMANIOBRISTASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSeleccion_Maniobrista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MANSELECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageNavieras.ResumeLayout(False)
        CType(Me.gridNaviera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NAVIERASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSeleccion_Naviera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NAVIERASSELECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageAnexos.ResumeLayout(False)
        CType(Me.gridArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSSELECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageRemolquePilotoObs.ResumeLayout(False)
        Me.tabPageRemolquePilotoObs.PerformLayout()
        CType(Me.txtIdPiloto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdRemolcador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombrePilotos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreRemolcador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageMotivoCancelacion.ResumeLayout(False)
        Me.tabPageMotivoCancelacion.PerformLayout()
        CType(Me.txtMotivoDeCancelacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageCargaImpo.ResumeLayout(False)
        Me.tabPageCargaImpo.PerformLayout()
        CType(Me.txtIDTipo_Carga_Impo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescarga_Prevista_Impo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTonelaje_Estimado_Impo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrip_CargaImpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipo_Carga_Impo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageCargaExpo.ResumeLayout(False)
        Me.tabPageCargaExpo.PerformLayout()
        CType(Me.txtIDTipo_Carga_Expo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarga_Prevista_Expo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTonelaje_Estimado_Expo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipo_Carga_Expo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrip_CargaExpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageCargaCabotajeEntrada.ResumeLayout(False)
        Me.tabPageCargaCabotajeEntrada.PerformLayout()
        CType(Me.txtIDTipo_Carga_Cab_En, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescarga_Prevista_Cab_En, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTonelaje_Estimado_Cab_En, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrip_Carga_Cab_En, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipo_Carga_Cab_En, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageCargaCabotajeSalida.ResumeLayout(False)
        Me.tabPageCargaCabotajeSalida.PerformLayout()
        CType(Me.txtIDTipo_Carga_CabSal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescarga_Prevista_Cab_Sal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTonelaje_Estimado_Cab_Sal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipo_Carga_Cab_Sal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrip_Carga_Cab_Sal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo1.ResumeLayout(False)
        Me.grpCuerpo1.PerformLayout()
        CType(Me.txtMMSI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEslora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLetraDeLlamada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre_Buque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo3.ResumeLayout(False)
        Me.grpCuerpo3.PerformLayout()
        CType(Me.dtpFechaEstimadaPartida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaEstimadaArribo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdPuerto_Destino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdPuerto_Origen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdPais_Destino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdPais_Origen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFacturar_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuerto_Destino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais_Destino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuerto_Origen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais_Origen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo2.ResumeLayout(False)
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errorProviderAvisoArribo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
