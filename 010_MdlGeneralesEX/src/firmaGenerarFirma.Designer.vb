<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class firmaGenerarFirma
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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Carga Certificados desde configuración de Firmas", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Seleccionar ubicación del Certificado para Firma", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Seleccionar ubicación del archivo firmado", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Seleccionar Ubicación del Archivo", Infragistics.Win.ToolTipImage.Default, "", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox()
        Me.tlbFirmar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.btnBuscarConfiguracion = New System.Windows.Forms.Button()
        Me.txtContrasenaCertificado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblcontraseña = New Infragistics.Win.Misc.UltraLabel()
        Me.txtNombreDocumento = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarCertificado = New Infragistics.Win.Misc.UltraButton()
        Me.txtcertificadofirma = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarFirmado = New Infragistics.Win.Misc.UltraButton()
        Me.txtDocumentoFirmado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarOriginal = New Infragistics.Win.Misc.UltraButton()
        Me.txtDocumentoOriginal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraStatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.utabToolTip = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.gpbProcesoFirma = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtFProcesofirma = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.gpbResultadoFirma = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txtResultadoFirma = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txtContrasenaCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcertificadofirma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentoFirmado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentoOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbProcesoFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProcesoFirma.SuspendLayout()
        CType(Me.gpbResultadoFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbResultadoFirma.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Etched
        Me.grpBarraDeBotones.Controls.Add(Me.tlbFirmar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(420, 41)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbFirmar
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ImageBackground = My.Resources.Resources.firma32
        Me.tlbFirmar.Appearance = Appearance3
        Me.tlbFirmar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbFirmar.Location = New System.Drawing.Point(4, 5)
        Me.tlbFirmar.Name = "tlbFirmar"
        Me.tlbFirmar.Size = New System.Drawing.Size(32, 32)
        Me.tlbFirmar.TabIndex = 0
        Me.tlbFirmar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ImageBackground = My.Resources.Resources.Salir32
        Appearance4.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance4
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(384, 5)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance5.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance5
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.tlbarBtnImpresion.Enabled = False
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(48, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 32)
        Me.tlbarBtnImpresion.TabIndex = 29
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarConfiguracion)
        Me.UltraGroupBox1.Controls.Add(Me.txtContrasenaCertificado)
        Me.UltraGroupBox1.Controls.Add(Me.lblcontraseña)
        Me.UltraGroupBox1.Controls.Add(Me.txtNombreDocumento)
        Me.UltraGroupBox1.Controls.Add(Me.btnBuscarCertificado)
        Me.UltraGroupBox1.Controls.Add(Me.txtcertificadofirma)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(11, 52)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(405, 101)
        Me.UltraGroupBox1.TabIndex = 1
        Me.UltraGroupBox1.Text = "Datos de Documento Para Firma"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'btnBuscarConfiguracion
        '
        Me.btnBuscarConfiguracion.Location = New System.Drawing.Point(377, 45)
        Me.btnBuscarConfiguracion.Name = "btnBuscarConfiguracion"
        Me.btnBuscarConfiguracion.Size = New System.Drawing.Size(20, 21)
        Me.btnBuscarConfiguracion.TabIndex = 7
        Me.btnBuscarConfiguracion.Text = "?"
        UltraToolTipInfo1.ToolTipText = "Carga Certificados desde configuración de Firmas"
        Me.utabToolTip.SetUltraToolTip(Me.btnBuscarConfiguracion, UltraToolTipInfo1)
        Me.btnBuscarConfiguracion.UseVisualStyleBackColor = True
        Me.btnBuscarConfiguracion.Visible = False
        '
        'txtContrasenaCertificado
        '
        Me.txtContrasenaCertificado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtContrasenaCertificado.Location = New System.Drawing.Point(115, 72)
        Me.txtContrasenaCertificado.Name = "txtContrasenaCertificado"
        Me.txtContrasenaCertificado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContrasenaCertificado.ShowOverflowIndicator = True
        Me.txtContrasenaCertificado.Size = New System.Drawing.Size(234, 21)
        Me.txtContrasenaCertificado.TabIndex = 8
        '
        'lblcontraseña
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.lblcontraseña.Appearance = Appearance8
        Me.lblcontraseña.AutoSize = True
        Me.lblcontraseña.Location = New System.Drawing.Point(6, 75)
        Me.lblcontraseña.Name = "lblcontraseña"
        Me.lblcontraseña.Size = New System.Drawing.Size(63, 14)
        Me.lblcontraseña.TabIndex = 41
        Me.lblcontraseña.Text = "Contraseña"
        '
        'txtNombreDocumento
        '
        Me.txtNombreDocumento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreDocumento.Location = New System.Drawing.Point(115, 21)
        Me.txtNombreDocumento.Name = "txtNombreDocumento"
        Me.txtNombreDocumento.ReadOnly = True
        Me.txtNombreDocumento.ShowOverflowIndicator = True
        Me.txtNombreDocumento.Size = New System.Drawing.Size(234, 21)
        Me.txtNombreDocumento.TabIndex = 0
        '
        'btnBuscarCertificado
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.ImageBackground = My.Resources.Resources.Buscar32
        Appearance2.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.btnBuscarCertificado.Appearance = Appearance2
        Me.btnBuscarCertificado.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnBuscarCertificado.Location = New System.Drawing.Point(354, 44)
        Me.btnBuscarCertificado.Name = "btnBuscarCertificado"
        Me.btnBuscarCertificado.Size = New System.Drawing.Size(20, 20)
        Me.btnBuscarCertificado.TabIndex = 6
        UltraToolTipInfo2.ToolTipText = "Seleccionar ubicación del Certificado para Firma"
        Me.utabToolTip.SetUltraToolTip(Me.btnBuscarCertificado, UltraToolTipInfo2)
        Me.btnBuscarCertificado.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtcertificadofirma
        '
        Me.txtcertificadofirma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcertificadofirma.Location = New System.Drawing.Point(115, 46)
        Me.txtcertificadofirma.Name = "txtcertificadofirma"
        Me.txtcertificadofirma.ShowOverflowIndicator = True
        Me.txtcertificadofirma.Size = New System.Drawing.Size(234, 21)
        Me.txtcertificadofirma.TabIndex = 5
        '
        'UltraLabel4
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance6
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(6, 49)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(106, 14)
        Me.UltraLabel4.TabIndex = 3
        Me.UltraLabel4.Text = "Certificado Firmante"
        '
        'UltraLabel1
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel1.Appearance = Appearance7
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(6, 25)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(62, 14)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Documento"
        '
        'btnBuscarFirmado
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.ImageBackground = My.Resources.Resources.Buscar32
        Appearance9.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.btnBuscarFirmado.Appearance = Appearance9
        Me.btnBuscarFirmado.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnBuscarFirmado.Location = New System.Drawing.Point(365, 426)
        Me.btnBuscarFirmado.Name = "btnBuscarFirmado"
        Me.btnBuscarFirmado.Size = New System.Drawing.Size(20, 20)
        Me.btnBuscarFirmado.TabIndex = 4
        UltraToolTipInfo3.ToolTipText = "Seleccionar ubicación del archivo firmado"
        Me.utabToolTip.SetUltraToolTip(Me.btnBuscarFirmado, UltraToolTipInfo3)
        Me.btnBuscarFirmado.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.btnBuscarFirmado.Visible = False
        '
        'txtDocumentoFirmado
        '
        Me.txtDocumentoFirmado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDocumentoFirmado.Location = New System.Drawing.Point(126, 428)
        Me.txtDocumentoFirmado.Name = "txtDocumentoFirmado"
        Me.txtDocumentoFirmado.ReadOnly = True
        Me.txtDocumentoFirmado.ShowOverflowIndicator = True
        Me.txtDocumentoFirmado.Size = New System.Drawing.Size(234, 21)
        Me.txtDocumentoFirmado.TabIndex = 3
        '
        'btnBuscarOriginal
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ImageBackground = My.Resources.Resources.Buscar32
        Appearance10.ImageBackgroundDisabled = My.Resources.Resources.BuscarDisable32
        Me.btnBuscarOriginal.Appearance = Appearance10
        Me.btnBuscarOriginal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnBuscarOriginal.Location = New System.Drawing.Point(365, 403)
        Me.btnBuscarOriginal.Name = "btnBuscarOriginal"
        Me.btnBuscarOriginal.Size = New System.Drawing.Size(20, 20)
        Me.btnBuscarOriginal.TabIndex = 2
        UltraToolTipInfo4.ToolTipText = "Seleccionar Ubicación del Archivo"
        Me.utabToolTip.SetUltraToolTip(Me.btnBuscarOriginal, UltraToolTipInfo4)
        Me.btnBuscarOriginal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.btnBuscarOriginal.Visible = False
        '
        'txtDocumentoOriginal
        '
        Me.txtDocumentoOriginal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDocumentoOriginal.Location = New System.Drawing.Point(126, 405)
        Me.txtDocumentoOriginal.Name = "txtDocumentoOriginal"
        Me.txtDocumentoOriginal.ReadOnly = True
        Me.txtDocumentoOriginal.ShowOverflowIndicator = True
        Me.txtDocumentoOriginal.Size = New System.Drawing.Size(234, 21)
        Me.txtDocumentoOriginal.TabIndex = 1
        '
        'UltraLabel3
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel3.Appearance = Appearance11
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(17, 433)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(46, 14)
        Me.UltraLabel3.TabIndex = 2
        Me.UltraLabel3.Text = "Firmado"
        '
        'UltraLabel2
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel2.Appearance = Appearance12
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(17, 413)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(54, 14)
        Me.UltraLabel2.TabIndex = 1
        Me.UltraLabel2.Text = "Ubicación"
        '
        'UltraStatusBar1
        '
        Me.UltraStatusBar1.Location = New System.Drawing.Point(0, 454)
        Me.UltraStatusBar1.Name = "UltraStatusBar1"
        Me.UltraStatusBar1.Size = New System.Drawing.Size(420, 23)
        Me.UltraStatusBar1.TabIndex = 34
        Me.UltraStatusBar1.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'utabToolTip
        '
        Me.utabToolTip.ContainingControl = Me
        '
        'gpbProcesoFirma
        '
        Me.gpbProcesoFirma.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Formatted
        Me.gpbProcesoFirma.Controls.Add(Me.txtFProcesofirma)
        Me.gpbProcesoFirma.Location = New System.Drawing.Point(10, 160)
        Me.gpbProcesoFirma.Name = "gpbProcesoFirma"
        Me.gpbProcesoFirma.Size = New System.Drawing.Size(386, 187)
        Me.gpbProcesoFirma.TabIndex = 2
        Me.gpbProcesoFirma.Text = "Proceso de Firma"
        '
        'txtFProcesofirma
        '
        Me.txtFProcesofirma.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.txtFProcesofirma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFProcesofirma.Location = New System.Drawing.Point(3, 17)
        Me.txtFProcesofirma.Name = "txtFProcesofirma"
        Me.txtFProcesofirma.Size = New System.Drawing.Size(381, 167)
        Me.txtFProcesofirma.TabIndex = 40
        Me.txtFProcesofirma.Value = ""
        '
        'gpbResultadoFirma
        '
        Me.gpbResultadoFirma.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Formatted
        Me.gpbResultadoFirma.Controls.Add(Me.txtResultadoFirma)
        Me.gpbResultadoFirma.Location = New System.Drawing.Point(10, 353)
        Me.gpbResultadoFirma.Name = "gpbResultadoFirma"
        Me.gpbResultadoFirma.Size = New System.Drawing.Size(386, 102)
        Me.gpbResultadoFirma.TabIndex = 3
        Me.gpbResultadoFirma.Text = "Sello Digital"
        '
        'txtResultadoFirma
        '
        Me.txtResultadoFirma.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.txtResultadoFirma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtResultadoFirma.Location = New System.Drawing.Point(3, 21)
        Me.txtResultadoFirma.Name = "txtResultadoFirma"
        Me.txtResultadoFirma.Size = New System.Drawing.Size(403, 67)
        Me.txtResultadoFirma.TabIndex = 0
        Me.txtResultadoFirma.Value = ""
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'firmaGenerarFirma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 477)
        Me.Controls.Add(Me.gpbResultadoFirma)
        Me.Controls.Add(Me.btnBuscarFirmado)
        Me.Controls.Add(Me.gpbProcesoFirma)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraStatusBar1)
        Me.Controls.Add(Me.txtDocumentoFirmado)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.btnBuscarOriginal)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.txtDocumentoOriginal)
        Me.MaximizeBox = False
        Me.Name = "firmaGenerarFirma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Firma Electrónica de Documentos"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txtContrasenaCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcertificadofirma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentoFirmado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentoOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbProcesoFirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProcesoFirma.ResumeLayout(False)
        CType(Me.gpbResultadoFirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbResultadoFirma.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraStatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents btnBuscarCertificado As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtcertificadofirma As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombreDocumento As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarFirmado As Infragistics.Win.Misc.UltraButton
    Friend WithEvents utabToolTip As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents txtDocumentoFirmado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarOriginal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtDocumentoOriginal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtContrasenaCertificado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblcontraseña As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents gpbResultadoFirma As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents gpbProcesoFirma As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tlbFirmar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtFProcesofirma As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents txtResultadoFirma As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents btnBuscarConfiguracion As System.Windows.Forms.Button
End Class
