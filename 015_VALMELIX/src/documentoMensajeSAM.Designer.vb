Partial Class documentoMensajeSAM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoMensajeSAM))
        Dim UltraToolTipInfo14 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo(resources.GetString("txtArchivo.UltraToolTip"), Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MAN_SELECT", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RECINTO")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Deshacer cambios", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Copiar Documento, utilice para no escribir todo nuevamente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento adelante", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento atrás", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Enviar Documento al SIP", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Autoasignar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Incidencias del Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rechazar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Imprimir Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Firmar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Crear Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.lstCodigos = New System.Windows.Forms.ListView
        Me.codigo = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.txtComentarios = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.lblEmpresaDestino = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmpresaDestino = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtIdBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarViaje = New Infragistics.Win.Misc.UltraButton
        Me.btnLocalizarArchivo = New Infragistics.Win.Misc.UltraButton
        Me.txtArchivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.grpEmpresas = New Infragistics.Win.Misc.UltraGroupBox
        Me.btnIzquierda = New Infragistics.Win.Misc.UltraButton
        Me.btnDerecha = New Infragistics.Win.Misc.UltraButton
        Me.gridEmpresasSeleccionada = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.gridEmpresas = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.RECINTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnDesHacer = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCopiarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnDer = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIzq = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnEnviarApi = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAutoasignar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.odlgTextFile = New System.Windows.Forms.OpenFileDialog
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.errorProviderSAMM3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DS_AuxDoctoSamM3 = New VALMELIX.DS_AuxDoctoSamM3
        Me.MANSELECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresaDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEmpresas.SuspendLayout()
        CType(Me.gridEmpresasSeleccionada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.errorProviderSAMM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AuxDoctoSamM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MANSELECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.lstCodigos)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(11, 50)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(508, 86)
        Me.grpEncabezado.TabIndex = 18
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(45, 22)
        Me.lstCodigos.TabIndex = 26
        Me.lstCodigos.UseCompatibleStateImageBehavior = False
        Me.lstCodigos.Visible = False
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 9
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 8
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(9, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 25)
        Me.UltraLabel26.TabIndex = 7
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 6
        Me.txtEmisor.Text = "Juan Perez"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(227, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel27.TabIndex = 5
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(227, 25)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(89, 25)
        Me.UltraLabel28.TabIndex = 2
        Me.UltraLabel28.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(8, 25)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "Codigo"
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel4)
        Me.grpCuerpo.Controls.Add(Me.txtComentarios)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel3)
        Me.grpCuerpo.Controls.Add(Me.lblEmpresaDestino)
        Me.grpCuerpo.Controls.Add(Me.txtEmpresaDestino)
        Me.grpCuerpo.Controls.Add(Me.txtIdBuque)
        Me.grpCuerpo.Controls.Add(Me.txtBuque)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarViaje)
        Me.grpCuerpo.Controls.Add(Me.btnLocalizarArchivo)
        Me.grpCuerpo.Controls.Add(Me.txtArchivo)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel2)
        Me.grpCuerpo.Controls.Add(Me.txtViaje)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel1)
        Me.grpCuerpo.Controls.Add(Me.grpEmpresas)
        Me.grpCuerpo.Location = New System.Drawing.Point(12, 142)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(505, 421)
        Me.grpCuerpo.TabIndex = 23
        Me.grpCuerpo.Text = "Mensaje SAM"
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.VisualStudio2005
        '
        'UltraLabel4
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance1
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.UltraLabel4.Location = New System.Drawing.Point(149, 48)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(333, 42)
        Me.UltraLabel4.TabIndex = 26
        Me.UltraLabel4.Text = "Para obtener el ID Viaje API de buques Zarpados consulte el Histórico de Buques y " & _
            "teclee el número de viaje en el campo Identificador de Viaje"
        '
        'txtComentarios
        '
        Me.txtComentarios.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentarios.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtComentarios.Location = New System.Drawing.Point(147, 128)
        Me.txtComentarios.Multiline = True
        Me.txtComentarios.Name = "txtComentarios"
        Me.txtComentarios.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentarios.Size = New System.Drawing.Size(333, 48)
        Me.txtComentarios.TabIndex = 7
        Me.txtComentarios.Text = "ULTRATEXTEDITOR2"
        '
        'UltraLabel3
        '
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel3.Appearance = Appearance2
        Me.UltraLabel3.Location = New System.Drawing.Point(23, 145)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(123, 22)
        Me.UltraLabel3.TabIndex = 25
        Me.UltraLabel3.Text = "Comentarios"
        '
        'lblEmpresaDestino
        '
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblEmpresaDestino.Appearance = Appearance3
        Me.lblEmpresaDestino.Location = New System.Drawing.Point(23, 184)
        Me.lblEmpresaDestino.Name = "lblEmpresaDestino"
        Me.lblEmpresaDestino.Size = New System.Drawing.Size(123, 22)
        Me.lblEmpresaDestino.TabIndex = 24
        Me.lblEmpresaDestino.Text = "Empresa Destino"
        '
        'txtEmpresaDestino
        '
        Me.txtEmpresaDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtEmpresaDestino.Enabled = False
        Me.txtEmpresaDestino.Location = New System.Drawing.Point(147, 183)
        Me.txtEmpresaDestino.Name = "txtEmpresaDestino"
        Me.txtEmpresaDestino.Size = New System.Drawing.Size(333, 21)
        Me.txtEmpresaDestino.TabIndex = 8
        Me.txtEmpresaDestino.Text = "UltraTextEditor2"
        '
        'txtIdBuque
        '
        Me.txtIdBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtIdBuque.Location = New System.Drawing.Point(298, 24)
        Me.txtIdBuque.Name = "txtIdBuque"
        Me.txtIdBuque.Size = New System.Drawing.Size(28, 21)
        Me.txtIdBuque.TabIndex = 3
        Me.txtIdBuque.Visible = False
        '
        'txtBuque
        '
        Me.txtBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtBuque.Location = New System.Drawing.Point(298, 24)
        Me.txtBuque.Name = "txtBuque"
        Me.txtBuque.Size = New System.Drawing.Size(184, 21)
        Me.txtBuque.TabIndex = 4
        '
        'btnBuscarViaje
        '
        Me.btnBuscarViaje.Location = New System.Drawing.Point(268, 22)
        Me.btnBuscarViaje.Name = "btnBuscarViaje"
        Me.btnBuscarViaje.Size = New System.Drawing.Size(24, 23)
        Me.btnBuscarViaje.TabIndex = 2
        Me.btnBuscarViaje.Text = "?"
        '
        'btnLocalizarArchivo
        '
        Me.btnLocalizarArchivo.Location = New System.Drawing.Point(383, 97)
        Me.btnLocalizarArchivo.Name = "btnLocalizarArchivo"
        Me.btnLocalizarArchivo.Size = New System.Drawing.Size(97, 25)
        Me.btnLocalizarArchivo.TabIndex = 6
        Me.btnLocalizarArchivo.Text = "Buscar Archivo"
        '
        'txtArchivo
        '
        Me.txtArchivo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtArchivo.Location = New System.Drawing.Point(147, 99)
        Me.txtArchivo.Name = "txtArchivo"
        Me.txtArchivo.Size = New System.Drawing.Size(231, 21)
        Me.txtArchivo.TabIndex = 5
        Me.txtArchivo.Text = "Nombre de Archivo"
        UltraToolTipInfo14.ToolTipText = resources.GetString("UltraToolTipInfo14.ToolTipText")
        Me.tooTipGeneral.SetUltraToolTip(Me.txtArchivo, UltraToolTipInfo14)
        '
        'UltraLabel2
        '
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel2.Appearance = Appearance4
        Me.UltraLabel2.Location = New System.Drawing.Point(22, 100)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(123, 22)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Archivo SAM M3"
        '
        'txtViaje
        '
        Me.txtViaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.txtViaje.Location = New System.Drawing.Point(147, 23)
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.Size = New System.Drawing.Size(117, 21)
        Me.txtViaje.TabIndex = 1
        Me.txtViaje.Text = "UltraTextEditor1"
        '
        'UltraLabel1
        '
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = Appearance5
        Me.UltraLabel1.Location = New System.Drawing.Point(22, 24)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(123, 22)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Identificador de Viaje"
        '
        'grpEmpresas
        '
        Me.grpEmpresas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEmpresas.Controls.Add(Me.btnIzquierda)
        Me.grpEmpresas.Controls.Add(Me.btnDerecha)
        Me.grpEmpresas.Controls.Add(Me.gridEmpresasSeleccionada)
        Me.grpEmpresas.Controls.Add(Me.gridEmpresas)
        Me.grpEmpresas.Location = New System.Drawing.Point(6, 214)
        Me.grpEmpresas.Name = "grpEmpresas"
        Me.grpEmpresas.Size = New System.Drawing.Size(494, 197)
        Me.grpEmpresas.TabIndex = 9
        Me.grpEmpresas.Text = "Empresas Destinatarias"
        Me.grpEmpresas.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        Me.grpEmpresas.Visible = False
        '
        'btnIzquierda
        '
        Me.btnIzquierda.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsNav
        Me.btnIzquierda.Location = New System.Drawing.Point(223, 97)
        Me.btnIzquierda.Name = "btnIzquierda"
        Me.btnIzquierda.Size = New System.Drawing.Size(45, 25)
        Me.btnIzquierda.TabIndex = 12
        Me.btnIzquierda.Text = "<"
        '
        'btnDerecha
        '
        Me.btnDerecha.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsNav
        Me.btnDerecha.Location = New System.Drawing.Point(224, 66)
        Me.btnDerecha.Name = "btnDerecha"
        Me.btnDerecha.Size = New System.Drawing.Size(45, 25)
        Me.btnDerecha.TabIndex = 11
        Me.btnDerecha.Text = ">"
        '
        'gridEmpresasSeleccionada
        '
        Me.gridEmpresasSeleccionada.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridEmpresasSeleccionada.DataSource = Me.MANSELECTBindingSource
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridEmpresasSeleccionada.DisplayLayout.Appearance = Appearance6
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 202
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.gridEmpresasSeleccionada.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridEmpresasSeleccionada.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridEmpresasSeleccionada.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance9.BackColor2 = System.Drawing.SystemColors.Control
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresasSeleccionada.DisplayLayout.GroupByBox.PromptAppearance = Appearance9
        Me.gridEmpresasSeleccionada.DisplayLayout.MaxColScrollRegions = 1
        Me.gridEmpresasSeleccionada.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.ActiveCellAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.SystemColors.Highlight
        Appearance11.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CellAppearance = Appearance13
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.CellPadding = 0
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Appearance15.TextHAlignAsString = "Left"
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.RowAppearance = Appearance16
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridEmpresasSeleccionada.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.gridEmpresasSeleccionada.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridEmpresasSeleccionada.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridEmpresasSeleccionada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridEmpresasSeleccionada.Location = New System.Drawing.Point(274, 23)
        Me.gridEmpresasSeleccionada.Name = "gridEmpresasSeleccionada"
        Me.gridEmpresasSeleccionada.Size = New System.Drawing.Size(211, 169)
        Me.gridEmpresasSeleccionada.TabIndex = 13
        Me.gridEmpresasSeleccionada.Text = "UltraGrid1"
        '
        'gridEmpresas
        '
        Me.gridEmpresas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridEmpresas.DataSource = Me.RECINTOSBindingSource
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridEmpresas.DisplayLayout.Appearance = Appearance18
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn6.Width = 202
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn7.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.gridEmpresas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.gridEmpresas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridEmpresas.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresas.DisplayLayout.GroupByBox.Appearance = Appearance19
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresas.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
        Me.gridEmpresas.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance21.BackColor2 = System.Drawing.SystemColors.Control
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridEmpresas.DisplayLayout.GroupByBox.PromptAppearance = Appearance21
        Me.gridEmpresas.DisplayLayout.MaxColScrollRegions = 1
        Me.gridEmpresas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridEmpresas.DisplayLayout.Override.ActiveCellAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.SystemColors.Highlight
        Appearance23.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridEmpresas.DisplayLayout.Override.ActiveRowAppearance = Appearance23
        Me.gridEmpresas.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridEmpresas.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Me.gridEmpresas.DisplayLayout.Override.CardAreaAppearance = Appearance24
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Appearance25.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridEmpresas.DisplayLayout.Override.CellAppearance = Appearance25
        Me.gridEmpresas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridEmpresas.DisplayLayout.Override.CellPadding = 0
        Appearance26.BackColor = System.Drawing.SystemColors.Control
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.gridEmpresas.DisplayLayout.Override.GroupByRowAppearance = Appearance26
        Appearance27.TextHAlignAsString = "Left"
        Me.gridEmpresas.DisplayLayout.Override.HeaderAppearance = Appearance27
        Me.gridEmpresas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridEmpresas.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.Color.Silver
        Me.gridEmpresas.DisplayLayout.Override.RowAppearance = Appearance28
        Me.gridEmpresas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridEmpresas.DisplayLayout.Override.TemplateAddRowAppearance = Appearance29
        Me.gridEmpresas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridEmpresas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridEmpresas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridEmpresas.Location = New System.Drawing.Point(7, 23)
        Me.gridEmpresas.Name = "gridEmpresas"
        Me.gridEmpresas.Size = New System.Drawing.Size(211, 169)
        Me.gridEmpresas.TabIndex = 10
        Me.gridEmpresas.Text = "UltraGrid1"
        '
        'RECINTOSBindingSource
        '
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.RECINTOSBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpBarraDeBotones
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance30
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Custom
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDesHacer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCopiarDocumento)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIzq)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnEnviarApi)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIncidencias)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAprobar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(522, 44)
        Me.grpBarraDeBotones.TabIndex = 30
        '
        'tlbarBtnDesHacer
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance31.ImageBackground = My.Resources.Resources.actualizar32
        Appearance31.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnDesHacer.Appearance = Appearance31
        Me.tlbarBtnDesHacer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnDesHacer.Enabled = False
        Me.tlbarBtnDesHacer.Location = New System.Drawing.Point(339, 5)
        Me.tlbarBtnDesHacer.Name = "tlbarBtnDesHacer"
        Me.tlbarBtnDesHacer.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnDesHacer.TabIndex = 45
        UltraToolTipInfo1.ToolTipText = "Deshacer cambios"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDesHacer, UltraToolTipInfo1)
        Me.tlbarBtnDesHacer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCopiarDocumento
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance32.ImageBackground = My.Resources.Resources.editcopy
        Appearance32.ImageBackgroundDisabled = My.Resources.Resources.editcopyDisable
        Me.tlbarBtnCopiarDocumento.Appearance = Appearance32
        Me.tlbarBtnCopiarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnCopiarDocumento.Location = New System.Drawing.Point(295, 5)
        Me.tlbarBtnCopiarDocumento.Name = "tlbarBtnCopiarDocumento"
        Me.tlbarBtnCopiarDocumento.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnCopiarDocumento.TabIndex = 41
        UltraToolTipInfo2.ToolTipText = "Copiar Documento, utilice para no escribir todo nuevamente"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCopiarDocumento, UltraToolTipInfo2)
        Me.tlbarBtnCopiarDocumento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnDer
        '
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance33.ImageBackground = My.Resources.Resources.arrow_right
        Appearance33.ImageBackgroundDisabled = My.Resources.Resources.arrow_rightDisable
        Me.tlbarBtnDer.Appearance = Appearance33
        Me.tlbarBtnDer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnDer.Location = New System.Drawing.Point(416, 12)
        Me.tlbarBtnDer.Name = "tlbarBtnDer"
        Me.tlbarBtnDer.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnDer.TabIndex = 40
        UltraToolTipInfo3.ToolTipText = "Un documento adelante"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDer, UltraToolTipInfo3)
        Me.tlbarBtnDer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIzq
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance34.ImageBackground = My.Resources.Resources.arrow_left
        Appearance34.ImageBackgroundDisabled = My.Resources.Resources.arrow_leftDisable
        Me.tlbarBtnIzq.Appearance = Appearance34
        Me.tlbarBtnIzq.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnIzq.Location = New System.Drawing.Point(394, 12)
        Me.tlbarBtnIzq.Name = "tlbarBtnIzq"
        Me.tlbarBtnIzq.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnIzq.TabIndex = 39
        UltraToolTipInfo4.ToolTipText = "Un documento atrás"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIzq, UltraToolTipInfo4)
        Me.tlbarBtnIzq.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnEnviarApi
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance35.ImageBackground = My.Resources.Resources.logoapi3d32
        Appearance35.ImageBackgroundDisabled = My.Resources.Resources.logoapi3d32Disable
        Me.tlbarBtnEnviarApi.Appearance = Appearance35
        Me.tlbarBtnEnviarApi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnEnviarApi.Location = New System.Drawing.Point(338, 5)
        Me.tlbarBtnEnviarApi.Name = "tlbarBtnEnviarApi"
        Me.tlbarBtnEnviarApi.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnEnviarApi.TabIndex = 35
        UltraToolTipInfo5.ToolTipText = "Enviar Documento al SIP"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnEnviarApi, UltraToolTipInfo5)
        Me.tlbarBtnEnviarApi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.tlbarBtnEnviarApi.Visible = False
        '
        'tlbarBtnAutoasignar
        '
        Me.tlbarBtnAutoasignar.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance36.ImageBackground = My.Resources.Resources.AutoAsignado32
        Appearance36.ImageBackgroundDisabled = My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = Appearance36
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(245, 5)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 34
        UltraToolTipInfo6.ToolTipText = "Autoasignar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAutoasignar, UltraToolTipInfo6)
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        Me.tlbarBtnIncidencias.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance37.ImageBackground = My.Resources.Resources.lists32
        Appearance37.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance37
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(204, 5)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        UltraToolTipInfo7.ToolTipText = "Incidencias del Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIncidencias, UltraToolTipInfo7)
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRechazar
        '
        Me.tlbarBtnRechazar.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance38.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance38.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance38
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(165, 5)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnRechazar.TabIndex = 31
        UltraToolTipInfo8.ToolTipText = "Rechazar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRechazar, UltraToolTipInfo8)
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance39.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance39
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(486, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        UltraToolTipInfo9.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo9)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Me.tlbarBtnImpresion.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance40.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance40.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance40
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(84, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        UltraToolTipInfo10.ToolTipText = "Imprimir Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, UltraToolTipInfo10)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAprobar
        '
        Me.tlbarBtnAprobar.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance41.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance41.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance41
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(126, 5)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        UltraToolTipInfo11.ToolTipText = "Firmar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAprobar, UltraToolTipInfo11)
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnNuevo
        '
        Me.tlbarBtnNuevo.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance42.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance42.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance42.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance42.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance42
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 5)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnNuevo.TabIndex = 27
        UltraToolTipInfo12.ToolTipText = "Crear Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnNuevo, UltraToolTipInfo12)
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Me.tlbarBtnGrabar.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance43.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance43.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance43
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AppStyling
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(42, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        UltraToolTipInfo13.ToolTipText = "Guardar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo13)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tooTipGeneral
        '
        Me.tooTipGeneral.ContainingControl = Me
        '
        'errorProviderSAMM3
        '
        Me.errorProviderSAMM3.ContainerControl = Me
        '
        'DS_AuxDoctoSamM3
        '
        Me.DS_AuxDoctoSamM3.DataSetName = "DS_AuxDoctoSamM3"
        Me.DS_AuxDoctoSamM3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MANSELECTBindingSource
        '
        Me.MANSELECTBindingSource.DataMember = "MAN_SELECT"
        Me.MANSELECTBindingSource.DataSource = Me.DS_AuxDoctoSamM3
        '
        'documentoMensajeSAM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(521, 564)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "documentoMensajeSAM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documento SamM3"
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo.ResumeLayout(False)
        Me.grpCuerpo.PerformLayout()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresaDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEmpresas.ResumeLayout(False)
        CType(Me.gridEmpresasSeleccionada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.errorProviderSAMM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AuxDoctoSamM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MANSELECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
