Partial Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Crear Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Deshacer cambios", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rectificar Folio", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Copiar Documento, utilice para no escribir todo nuevamente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento adelante", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento atrás", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Autoasignar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Incidencias del Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rechazar Documento y/o Cancelar Solicitud", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Imprimir Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Firmar Documento", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo14 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Localice y Seleccione su Conocimiento de Carga", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Localice y seleccione su Puerto Descarga", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo16 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Localice y seleccione su Puerto Destino", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo17 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Dirección del Cliente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo18 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Codigo Postal del Cliente (Númerico)", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo19 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Ciudad del Cliente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo20 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre dle Cliente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo21 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rfc del Cliente", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo22 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Estado, si se encuentra Depositada o Liberada no podra efectuar Rectificaciones", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo23 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si marca esta opción, se cargara el documento que previamente guardo como Documento B" & _
                "ase o Documento Plantilla", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo24 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si marca esta opción, este Aviso de Arribo se creará como Plantilla de Documento y " & _
                "cuando lo desee puede crear Aviso de Arribo a partir de este Documento Plantilla", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraToolTipInfo25 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Seleccione su Tipo de Maniobra, Importación/Exportación", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo26 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Muestre el Tipo de articulo y seleccione el que desee", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo27 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si conoce el Viaje del Buque Programado localicelo", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo28 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Localice su Buque", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo29 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Capture su Fecha de Arribo", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnNuevo.TabIndex = 0
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.White
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        UltraToolTipInfo1.Appearance = Appearance1
        UltraToolTipInfo1.ToolTipText = "Crear Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnNuevo, UltraToolTipInfo1)
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = Global.VALMELIX.My.Resources.Resources.GuardarA32
        Appearance4.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance4
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(43, 6)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        UltraToolTipInfo2.ToolTipText = "Guardar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo2)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance2
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Rounded3B
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDesHacer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRectificar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCopiarDocumento)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIzq)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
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
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(521, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ImageBackground = Global.VALMELIX.My.Resources.Resources.actualizar32
        Appearance5.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnDesHacer.Appearance = Appearance5
        Me.tlbarBtnDesHacer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnDesHacer.Enabled = False
        Me.tlbarBtnDesHacer.Location = New System.Drawing.Point(363, 6)
        Me.tlbarBtnDesHacer.Name = "tlbarBtnDesHacer"
        Me.tlbarBtnDesHacer.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnDesHacer.TabIndex = 44
        UltraToolTipInfo3.ToolTipText = "Deshacer cambios"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDesHacer, UltraToolTipInfo3)
        Me.tlbarBtnDesHacer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.ImageBackground = Global.VALMELIX.My.Resources.Resources.rectificar32
        Appearance6.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.rectificarDisable32
        Me.tlbarBtnRectificar.Appearance = Appearance6
        Me.tlbarBtnRectificar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnRectificar.Enabled = False
        Me.tlbarBtnRectificar.Location = New System.Drawing.Point(323, 6)
        Me.tlbarBtnRectificar.Name = "tlbarBtnRectificar"
        Me.tlbarBtnRectificar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnRectificar.TabIndex = 43
        UltraToolTipInfo4.ToolTipText = "Rectificar Folio"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRectificar, UltraToolTipInfo4)
        Me.tlbarBtnRectificar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.ImageBackground = Global.VALMELIX.My.Resources.Resources.editcopy
        Appearance7.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.editcopyDisable
        Me.tlbarBtnCopiarDocumento.Appearance = Appearance7
        Me.tlbarBtnCopiarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnCopiarDocumento.Location = New System.Drawing.Point(283, 6)
        Me.tlbarBtnCopiarDocumento.Name = "tlbarBtnCopiarDocumento"
        Me.tlbarBtnCopiarDocumento.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnCopiarDocumento.TabIndex = 42
        UltraToolTipInfo5.ToolTipText = "Copiar Documento, utilice para no escribir todo nuevamente"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCopiarDocumento, UltraToolTipInfo5)
        Me.tlbarBtnCopiarDocumento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = Global.VALMELIX.My.Resources.Resources.arrow_right
        Appearance8.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.arrow_rightDisable
        Me.tlbarBtnDer.Appearance = Appearance8
        Me.tlbarBtnDer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnDer.Location = New System.Drawing.Point(432, 12)
        Me.tlbarBtnDer.Name = "tlbarBtnDer"
        Me.tlbarBtnDer.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnDer.TabIndex = 40
        UltraToolTipInfo6.ToolTipText = "Un documento adelante"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDer, UltraToolTipInfo6)
        Me.tlbarBtnDer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.ImageBackground = Global.VALMELIX.My.Resources.Resources.arrow_left
        Appearance9.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.arrow_leftDisable
        Me.tlbarBtnIzq.Appearance = Appearance9
        Me.tlbarBtnIzq.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnIzq.Location = New System.Drawing.Point(410, 12)
        Me.tlbarBtnIzq.Name = "tlbarBtnIzq"
        Me.tlbarBtnIzq.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnIzq.TabIndex = 39
        UltraToolTipInfo7.ToolTipText = "Un documento atrás"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIzq, UltraToolTipInfo7)
        Me.tlbarBtnIzq.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ImageBackground = Global.VALMELIX.My.Resources.Resources.AutoAsignado32
        Appearance10.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = Appearance10
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(243, 6)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 35
        UltraToolTipInfo8.ToolTipText = "Autoasignar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAutoasignar, UltraToolTipInfo8)
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.ImageBackground = Global.VALMELIX.My.Resources.Resources.lists32
        Appearance11.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance11
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(203, 6)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        UltraToolTipInfo9.ToolTipText = "Incidencias del Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIncidencias, UltraToolTipInfo9)
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance12.ImageBackground = Global.VALMELIX.My.Resources.Resources.Rechazar32
        Appearance12.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance12
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(163, 6)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnRechazar.TabIndex = 31
        UltraToolTipInfo10.ToolTipText = "Rechazar Documento y/o Cancelar Solicitud"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRechazar, UltraToolTipInfo10)
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance13.ImageBackground = Global.VALMELIX.My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance13
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(489, 3)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        UltraToolTipInfo11.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo11)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance14.ImageBackground = Global.VALMELIX.My.Resources.Resources.Imprimir32
        Appearance14.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance14
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(83, 6)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        UltraToolTipInfo12.ToolTipText = "Imprimir Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, UltraToolTipInfo12)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance15.ImageBackground = Global.VALMELIX.My.Resources.Resources.Aprobar32
        Appearance15.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance15
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(123, 6)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        UltraToolTipInfo13.ToolTipText = "Firmar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAprobar, UltraToolTipInfo13)
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tooTipGeneral.ContainingControl = Me
        Me.btnBuscarConocimientos.Location = New System.Drawing.Point(462, 23)
        Me.btnBuscarConocimientos.Name = "btnBuscarConocimientos"
        Me.btnBuscarConocimientos.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarConocimientos.TabIndex = 5
        Me.btnBuscarConocimientos.Text = "?"
        UltraToolTipInfo14.ToolTipText = "Localice y Seleccione su Conocimiento de Carga"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarConocimientos, UltraToolTipInfo14)
        Me.btnBuscarConocimientos.Visible = False
        Me.btnBuscarPuertoDescarga.Location = New System.Drawing.Point(168, 40)
        Me.btnBuscarPuertoDescarga.Name = "btnBuscarPuertoDescarga"
        Me.btnBuscarPuertoDescarga.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarPuertoDescarga.TabIndex = 3
        Me.btnBuscarPuertoDescarga.Text = "?"
        UltraToolTipInfo15.ToolTipText = "Localice y seleccione su Puerto Descarga"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarPuertoDescarga, UltraToolTipInfo15)
        Me.btnBuscarPuertoDestino.Location = New System.Drawing.Point(168, 14)
        Me.btnBuscarPuertoDestino.Name = "btnBuscarPuertoDestino"
        Me.btnBuscarPuertoDestino.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarPuertoDestino.TabIndex = 1
        Me.btnBuscarPuertoDestino.Text = "?"
        UltraToolTipInfo16.ToolTipText = "Localice y seleccione su Puerto Destino"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarPuertoDestino, UltraToolTipInfo16)
        Appearance17.BackColorDisabled = System.Drawing.Color.Beige
        Appearance17.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtDireccion.Appearance = Appearance17
        Me.txtDireccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDireccion.Location = New System.Drawing.Point(107, 41)
        Me.txtDireccion.MaxLength = 125
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(384, 21)
        Me.txtDireccion.TabIndex = 3
        Me.txtDireccion.Tag = "REQUERIDO"
        Me.txtDireccion.Text = "DIRECCIÓN"
        UltraToolTipInfo17.ToolTipText = "Dirección del Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtDireccion, UltraToolTipInfo17)
        Appearance18.BackColorDisabled = System.Drawing.Color.Beige
        Appearance18.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtCp.Appearance = Appearance18
        Me.txtCp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCp.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCp.Location = New System.Drawing.Point(391, 64)
        Me.txtCp.MaxLength = 10
        Me.txtCp.Name = "txtCp"
        Me.txtCp.Size = New System.Drawing.Size(100, 21)
        Me.txtCp.TabIndex = 5
        Me.txtCp.Tag = "REQUERIDO"
        Me.txtCp.Text = "CP"
        UltraToolTipInfo18.ToolTipText = "Codigo Postal del Cliente (Númerico)"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtCp, UltraToolTipInfo18)
        Appearance19.BackColorDisabled = System.Drawing.Color.Beige
        Appearance19.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtCiudad.Appearance = Appearance19
        Me.txtCiudad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCiudad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCiudad.Location = New System.Drawing.Point(107, 64)
        Me.txtCiudad.MaxLength = 50
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(246, 21)
        Me.txtCiudad.TabIndex = 4
        Me.txtCiudad.Tag = "REQUERIDO"
        Me.txtCiudad.Text = "CIUDAD"
        UltraToolTipInfo19.ToolTipText = "Ciudad del Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtCiudad, UltraToolTipInfo19)
        Appearance3.BackColorDisabled = System.Drawing.Color.Beige
        Appearance3.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNombreCliente.Appearance = Appearance3
        Me.txtNombreCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreCliente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreCliente.Location = New System.Drawing.Point(241, 18)
        Me.txtNombreCliente.MaxLength = 250
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.Size = New System.Drawing.Size(249, 21)
        Me.txtNombreCliente.TabIndex = 1
        Me.txtNombreCliente.Tag = "REQUERIDO"
        Me.txtNombreCliente.Text = "CLIENTE"
        UltraToolTipInfo20.ToolTipText = "Nombre dle Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtNombreCliente, UltraToolTipInfo20)
        Appearance16.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtRfcCliente.Appearance = Appearance16
        Me.txtRfcCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRfcCliente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRfcCliente.Location = New System.Drawing.Point(107, 18)
        Me.txtRfcCliente.MaxLength = 18
        Me.txtRfcCliente.Name = "txtRfcCliente"
        Me.txtRfcCliente.Size = New System.Drawing.Size(100, 21)
        Me.txtRfcCliente.TabIndex = 0
        Me.txtRfcCliente.Tag = "REQUERIDO"
        Me.txtRfcCliente.Text = "RFC"
        UltraToolTipInfo21.ToolTipText = "Rfc del Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtRfcCliente, UltraToolTipInfo21)
        Me.lblEstadoDeSolicitud.BackColor = System.Drawing.Color.Transparent
        Me.lblEstadoDeSolicitud.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblEstadoDeSolicitud.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblEstadoDeSolicitud.Location = New System.Drawing.Point(84, 8)
        Me.lblEstadoDeSolicitud.Name = "lblEstadoDeSolicitud"
        Me.lblEstadoDeSolicitud.Size = New System.Drawing.Size(349, 14)
        Me.lblEstadoDeSolicitud.TabIndex = 112
        Me.lblEstadoDeSolicitud.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        UltraToolTipInfo22.ToolTipText = "Estado, si se encuentra Depositada o Liberada no podra efectuar Rectificaciones"
        Me.tooTipGeneral.SetUltraToolTip(Me.lblEstadoDeSolicitud, UltraToolTipInfo22)
        Me.chkAbrirPlantilla.AutoSize = True
        Me.chkAbrirPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.chkAbrirPlantilla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAbrirPlantilla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAbrirPlantilla.Location = New System.Drawing.Point(20, 11)
        Me.chkAbrirPlantilla.Name = "chkAbrirPlantilla"
        Me.chkAbrirPlantilla.Size = New System.Drawing.Size(158, 18)
        Me.chkAbrirPlantilla.TabIndex = 0
        Me.chkAbrirPlantilla.Text = "¿Deseas ocupar la Plantilla?"
        Me.chkAbrirPlantilla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        UltraToolTipInfo23.ToolTipText = "Si marca esta opción, se cargara el documento que previamente guardo como Documen" & _
            "to Base o Documento Plantilla"
        Me.tooTipGeneral.SetUltraToolTip(Me.chkAbrirPlantilla, UltraToolTipInfo23)
        Me.chkAbrirPlantilla.UseVisualStyleBackColor = False
        Me.chkGuardarPlantilla.AutoSize = True
        Me.chkGuardarPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.chkGuardarPlantilla.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGuardarPlantilla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkGuardarPlantilla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkGuardarPlantilla.Location = New System.Drawing.Point(319, 11)
        Me.chkGuardarPlantilla.Name = "chkGuardarPlantilla"
        Me.chkGuardarPlantilla.Size = New System.Drawing.Size(188, 18)
        Me.chkGuardarPlantilla.TabIndex = 6
        Me.chkGuardarPlantilla.Text = "¿Deseas guardarlo como Plantilla?"
        Me.chkGuardarPlantilla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        UltraToolTipInfo24.ToolTipText = "Si marca esta opción, este Aviso de Arribo se creará como Plantilla de Documento " & _
            "y cuando lo desee puede crear Aviso de Arribo a partir de este Documento Plantill" & _
            "a"
        Me.tooTipGeneral.SetUltraToolTip(Me.chkGuardarPlantilla, UltraToolTipInfo24)
        Me.chkGuardarPlantilla.UseVisualStyleBackColor = False
        Appearance20.BackColorDisabled = System.Drawing.Color.Beige
        Appearance20.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.cmbTipoDeManiobra.Appearance = Appearance20
        Me.cmbTipoDeManiobra.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem1.DataValue = "I"
        ValueListItem1.DisplayText = "Importación"
        ValueListItem2.DataValue = "E"
        ValueListItem2.DisplayText = "Exportación"
        Me.cmbTipoDeManiobra.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.cmbTipoDeManiobra.Location = New System.Drawing.Point(109, 32)
        Me.cmbTipoDeManiobra.Name = "cmbTipoDeManiobra"
        Me.cmbTipoDeManiobra.Size = New System.Drawing.Size(121, 21)
        Me.cmbTipoDeManiobra.TabIndex = 1
        Me.cmbTipoDeManiobra.Text = "Maniobra"
        UltraToolTipInfo25.ToolTipText = "Seleccione su Tipo de Maniobra, Importación/Exportación"
        Me.tooTipGeneral.SetUltraToolTip(Me.cmbTipoDeManiobra, UltraToolTipInfo25)
        Me.btnBuscarArticulo.Location = New System.Drawing.Point(462, 32)
        Me.btnBuscarArticulo.Name = "btnBuscarArticulo"
        Me.btnBuscarArticulo.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarArticulo.TabIndex = 8
        Me.btnBuscarArticulo.Text = "?"
        UltraToolTipInfo26.ToolTipText = "Muestre el Tipo de articulo y seleccione el que desee"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarArticulo, UltraToolTipInfo26)
        Me.btnBuscarViajePorBuque.Location = New System.Drawing.Point(185, 76)
        Me.btnBuscarViajePorBuque.Name = "btnBuscarViajePorBuque"
        Me.btnBuscarViajePorBuque.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarViajePorBuque.TabIndex = 5
        Me.btnBuscarViajePorBuque.Text = "?"
        UltraToolTipInfo27.ToolTipText = "Si conoce el Viaje del Buque Programado localicelo"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarViajePorBuque, UltraToolTipInfo27)
        Me.btnBuscarBuque.Location = New System.Drawing.Point(185, 55)
        Me.btnBuscarBuque.Name = "btnBuscarBuque"
        Me.btnBuscarBuque.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarBuque.TabIndex = 3
        Me.btnBuscarBuque.Text = "?"
        UltraToolTipInfo28.ToolTipText = "Localice su Buque"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarBuque, UltraToolTipInfo28)
        Appearance21.BackColorDisabled = System.Drawing.Color.Beige
        Appearance21.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.dtpFechaEstimadaArribo.Appearance = Appearance21
        Me.dtpFechaEstimadaArribo.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaEstimadaArribo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaEstimadaArribo.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaEstimadaArribo.FormatString = ""
        Me.dtpFechaEstimadaArribo.Location = New System.Drawing.Point(254, 76)
        Me.dtpFechaEstimadaArribo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaEstimadaArribo.Name = "dtpFechaEstimadaArribo"
        Me.dtpFechaEstimadaArribo.Size = New System.Drawing.Size(124, 21)
        Me.dtpFechaEstimadaArribo.TabIndex = 9
        Me.dtpFechaEstimadaArribo.Tag = "REQUERIDO"
        UltraToolTipInfo29.ToolTipText = "Capture su Fecha de Arribo"
        Me.tooTipGeneral.SetUltraToolTip(Me.dtpFechaEstimadaArribo, UltraToolTipInfo29)
        Me.dtpFechaEstimadaArribo.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(506, 99)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(506, 99)
        Me.errorProviderDocumento.ContainerControl = Me
        Me.grpCuerpoInfo.Controls.Add(Me.lblEstadoDeSolicitud)
        Me.grpCuerpoInfo.Controls.Add(Me.txtConocimiento)
        Me.grpCuerpoInfo.Controls.Add(Me.btnBuscarConocimientos)
        Me.grpCuerpoInfo.Controls.Add(Me.lblConocimiento)
        Me.grpCuerpoInfo.Controls.Add(Me.lblFechaFolio)
        Me.grpCuerpoInfo.Controls.Add(Me.lblFolioEntrada)
        Me.grpCuerpoInfo.Controls.Add(Me.dtpFechaFolio)
        Me.grpCuerpoInfo.Controls.Add(Me.txtFolioEntrada)
        Me.grpCuerpoInfo.Location = New System.Drawing.Point(4, 213)
        Me.grpCuerpoInfo.Name = "grpCuerpoInfo"
        Me.grpCuerpoInfo.Size = New System.Drawing.Size(516, 50)
        Me.grpCuerpoInfo.TabIndex = 3
        Me.grpCuerpoInfo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        Appearance22.BackColorDisabled = System.Drawing.Color.Beige
        Appearance22.ForeColorDisabled = System.Drawing.Color.DodgerBlue
        Me.txtConocimiento.Appearance = Appearance22
        Me.txtConocimiento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConocimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtConocimiento.Enabled = False
        Me.txtConocimiento.Location = New System.Drawing.Point(109, 24)
        Me.txtConocimiento.MaxLength = 25
        Me.txtConocimiento.Name = "txtConocimiento"
        Me.txtConocimiento.Size = New System.Drawing.Size(351, 21)
        Me.txtConocimiento.TabIndex = 0
        Me.txtConocimiento.Tag = ""
        Me.txtConocimiento.Text = "CONOCIMIENTO"
        Me.txtConocimiento.Visible = False
        Me.lblConocimiento.BackColor = System.Drawing.Color.Transparent
        Me.lblConocimiento.Location = New System.Drawing.Point(23, 28)
        Me.lblConocimiento.Name = "lblConocimiento"
        Me.lblConocimiento.Size = New System.Drawing.Size(83, 14)
        Me.lblConocimiento.TabIndex = 111
        Me.lblConocimiento.Text = "Conocimiento:"
        Me.lblConocimiento.Visible = False
        Me.lblFechaFolio.BackColor = System.Drawing.Color.Transparent
        Me.lblFechaFolio.Location = New System.Drawing.Point(224, 22)
        Me.lblFechaFolio.Name = "lblFechaFolio"
        Me.lblFechaFolio.Size = New System.Drawing.Size(87, 14)
        Me.lblFechaFolio.TabIndex = 3
        Me.lblFechaFolio.Text = "Fecha Sol. Ent."
        Me.lblFolioEntrada.BackColor = System.Drawing.Color.Transparent
        Me.lblFolioEntrada.Location = New System.Drawing.Point(20, 28)
        Me.lblFolioEntrada.Name = "lblFolioEntrada"
        Me.lblFolioEntrada.Size = New System.Drawing.Size(83, 14)
        Me.lblFolioEntrada.TabIndex = 96
        Me.lblFolioEntrada.Text = "Folio Ingreso"
        Me.dtpFechaFolio.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaFolio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaFolio.Enabled = False
        Me.dtpFechaFolio.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaFolio.FormatString = ""
        Me.dtpFechaFolio.Location = New System.Drawing.Point(321, 24)
        Me.dtpFechaFolio.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaFolio.Name = "dtpFechaFolio"
        Me.dtpFechaFolio.Size = New System.Drawing.Size(140, 21)
        Me.dtpFechaFolio.TabIndex = 4
        Me.dtpFechaFolio.Tag = ""
        Me.dtpFechaFolio.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.txtFolioEntrada.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolioEntrada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFolioEntrada.Enabled = False
        Me.txtFolioEntrada.Location = New System.Drawing.Point(109, 24)
        Me.txtFolioEntrada.Name = "txtFolioEntrada"
        Me.txtFolioEntrada.Size = New System.Drawing.Size(70, 21)
        Me.txtFolioEntrada.TabIndex = 1
        Me.txtFolioEntrada.Tag = ""
        Me.txtFolioEntrada.Text = "FOLIO DE ENTRADA"
        Me.grpCuerpoPuertos.Controls.Add(Me.btnBuscarPuertoDescarga)
        Me.grpCuerpoPuertos.Controls.Add(Me.btnBuscarPuertoDestino)
        Me.grpCuerpoPuertos.Controls.Add(Me.lblPuertoDescarga)
        Me.grpCuerpoPuertos.Controls.Add(Me.lblPuertoDestino)
        Me.grpCuerpoPuertos.Controls.Add(Me.lblNombrePuertoDescarga)
        Me.grpCuerpoPuertos.Controls.Add(Me.lblNombrePuertoDestino)
        Me.grpCuerpoPuertos.Controls.Add(Me.txtPuertoDescarga)
        Me.grpCuerpoPuertos.Controls.Add(Me.txtPuertoDestino)
        Me.grpCuerpoPuertos.Location = New System.Drawing.Point(4, 264)
        Me.grpCuerpoPuertos.Name = "grpCuerpoPuertos"
        Me.grpCuerpoPuertos.Size = New System.Drawing.Size(516, 65)
        Me.grpCuerpoPuertos.TabIndex = 4
        Me.grpCuerpoPuertos.Text = "Origen/Destino"
        Me.grpCuerpoPuertos.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        Me.lblPuertoDescarga.BackColor = System.Drawing.Color.Transparent
        Me.lblPuertoDescarga.Location = New System.Drawing.Point(25, 40)
        Me.lblPuertoDescarga.Name = "lblPuertoDescarga"
        Me.lblPuertoDescarga.Size = New System.Drawing.Size(89, 14)
        Me.lblPuertoDescarga.TabIndex = 127
        Me.lblPuertoDescarga.Text = "Puerto Descarga"
        Me.lblPuertoDestino.BackColor = System.Drawing.Color.Transparent
        Me.lblPuertoDestino.Location = New System.Drawing.Point(25, 17)
        Me.lblPuertoDestino.Name = "lblPuertoDestino"
        Me.lblPuertoDestino.Size = New System.Drawing.Size(89, 14)
        Me.lblPuertoDestino.TabIndex = 126
        Me.lblPuertoDestino.Text = "Puerto Destino"
        Me.lblNombrePuertoDescarga.BackColor = System.Drawing.Color.Transparent
        Me.lblNombrePuertoDescarga.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNombrePuertoDescarga.Location = New System.Drawing.Point(195, 40)
        Me.lblNombrePuertoDescarga.Name = "lblNombrePuertoDescarga"
        Me.lblNombrePuertoDescarga.Size = New System.Drawing.Size(293, 17)
        Me.lblNombrePuertoDescarga.TabIndex = 125
        Me.lblNombrePuertoDescarga.Text = "PUERTO DESCARGA"
        Me.lblNombrePuertoDestino.BackColor = System.Drawing.Color.Transparent
        Me.lblNombrePuertoDestino.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
    End Sub

End Class
