Partial Class documentoAduanaMultTraspaleo
    Inherits MdlGeneralesEX.DefaultForm

    'NOTE: La siguiente declaración es necesaria para el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPO_TRASPALEOS", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoAduanaMultTraspaleo))
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO ")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtReferenciaAduana = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtobservacionessupervisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCometariosRecinto = New Infragistics.Win.Misc.UltraLabel
        Me.lblReferenciaAduana = New Infragistics.Win.Misc.UltraLabel
        Me.txtComentariosSolicitante = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblDescripcion = New Infragistics.Win.Misc.UltraLabel
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.lstCodigos = New System.Windows.Forms.ListView
        Me.codigo = New System.Windows.Forms.ColumnHeader
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.grpDetalle = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtNoGafete = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.TipoTraspaleos = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DS_Auxiliar = New DS_Auxiliar
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.buscaPatente = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.txtSelloDestino = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.txtContenedorDestino = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.lblContenedorOrigne = New Infragistics.Win.Misc.UltraLabel
        Me.txtNombreAgenteAduanal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtMarca = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblMarca = New Infragistics.Win.Misc.UltraLabel
        Me.lblArticulo23 = New Infragistics.Win.Misc.UltraLabel
        Me.txtArticulo23 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSelloOrigen = New Infragistics.Win.Misc.UltraLabel
        Me.txtSelloOrigen = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblContenedorOrigen = New Infragistics.Win.Misc.UltraLabel
        Me.txtContenedorOrigen = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtDescMerc = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtPeso = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.cmbRecintos = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtPatente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechadeInicio = New Infragistics.Win.Misc.UltraLabel
        Me.dtpFechaDeInicio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UcArchivos1 = New MdlGeneralesEX.ucArchivos
        Me.ARCHIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RECINTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRASPALEOSBinding = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentariosSolicitante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetalle.SuspendLayout()
        CType(Me.txtNoGafete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoTraspaleos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContenedorDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreAgenteAduanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContenedorOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescMerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRASPALEOSBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(995, 42)
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Controls.Add(Me.txtReferenciaAduana)
        Me.grpCuerpo.Controls.Add(Me.txtobservacionessupervisor)
        Me.grpCuerpo.Controls.Add(Me.lblCometariosRecinto)
        Me.grpCuerpo.Controls.Add(Me.lblReferenciaAduana)
        Me.grpCuerpo.Controls.Add(Me.txtComentariosSolicitante)
        Me.grpCuerpo.Controls.Add(Me.lblDescripcion)
        Me.grpCuerpo.Location = New System.Drawing.Point(509, 54)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(479, 323)
        Me.grpCuerpo.TabIndex = 37
        Me.grpCuerpo.Text = "Observaciones del Documento"
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'txtReferenciaAduana
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtReferenciaAduana.Appearance = Appearance1
        Me.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtReferenciaAduana.Enabled = False
        Me.txtReferenciaAduana.Location = New System.Drawing.Point(8, 134)
        Me.txtReferenciaAduana.MaxLength = 1000
        Me.txtReferenciaAduana.Multiline = True
        Me.txtReferenciaAduana.Name = "txtReferenciaAduana"
        Me.txtReferenciaAduana.NullText = "No hay Comentarios"
        Appearance5.AlphaLevel = CType(200, Short)
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReferenciaAduana.NullTextAppearance = Appearance5
        Me.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferenciaAduana.Size = New System.Drawing.Size(460, 78)
        Me.txtReferenciaAduana.TabIndex = 14
        '
        'txtobservacionessupervisor
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobservacionessupervisor.Appearance = Appearance13
        Me.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtobservacionessupervisor.Enabled = False
        Me.txtobservacionessupervisor.Location = New System.Drawing.Point(8, 231)
        Me.txtobservacionessupervisor.MaxLength = 1000
        Me.txtobservacionessupervisor.Multiline = True
        Me.txtobservacionessupervisor.Name = "txtobservacionessupervisor"
        Me.txtobservacionessupervisor.NullText = "No hay Comentarios"
        Appearance57.AlphaLevel = CType(200, Short)
        Appearance57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance57.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtobservacionessupervisor.NullTextAppearance = Appearance57
        Me.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobservacionessupervisor.Size = New System.Drawing.Size(460, 78)
        Me.txtobservacionessupervisor.TabIndex = 15
        '
        'lblCometariosRecinto
        '
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblCometariosRecinto.Appearance = Appearance2
        Me.lblCometariosRecinto.AutoSize = True
        Me.lblCometariosRecinto.Location = New System.Drawing.Point(7, 215)
        Me.lblCometariosRecinto.Name = "lblCometariosRecinto"
        Me.lblCometariosRecinto.Size = New System.Drawing.Size(126, 14)
        Me.lblCometariosRecinto.TabIndex = 46
        Me.lblCometariosRecinto.Text = "Comentarios de Recinto"
        '
        'lblReferenciaAduana
        '
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblReferenciaAduana.Appearance = Appearance19
        Me.lblReferenciaAduana.AutoSize = True
        Me.lblReferenciaAduana.Location = New System.Drawing.Point(7, 115)
        Me.lblReferenciaAduana.Name = "lblReferenciaAduana"
        Me.lblReferenciaAduana.Size = New System.Drawing.Size(111, 14)
        Me.lblReferenciaAduana.TabIndex = 34
        Me.lblReferenciaAduana.Text = "Comentarios Aduana"
        '
        'txtComentariosSolicitante
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtComentariosSolicitante.Appearance = Appearance11
        Me.txtComentariosSolicitante.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentariosSolicitante.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComentariosSolicitante.Enabled = False
        Me.txtComentariosSolicitante.Location = New System.Drawing.Point(8, 33)
        Me.txtComentariosSolicitante.MaxLength = 1000
        Me.txtComentariosSolicitante.Multiline = True
        Me.txtComentariosSolicitante.Name = "txtComentariosSolicitante"
        Me.txtComentariosSolicitante.NullText = "No hay Comentarios"
        Appearance59.AlphaLevel = CType(200, Short)
        Appearance59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance59.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtComentariosSolicitante.NullTextAppearance = Appearance59
        Me.txtComentariosSolicitante.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentariosSolicitante.Size = New System.Drawing.Size(460, 78)
        Me.txtComentariosSolicitante.TabIndex = 13
        '
        'lblDescripcion
        '
        Appearance60.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblDescripcion.Appearance = Appearance60
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(7, 17)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(124, 14)
        Me.lblDescripcion.TabIndex = 25
        Me.lblDescripcion.Text = "Comentarios Solicitante"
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
        Me.grpEncabezado.Location = New System.Drawing.Point(6, 46)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(487, 78)
        Me.grpEncabezado.TabIndex = 36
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
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.dtpFechaDeCreacion.Appearance = Appearance3
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.ReadOnly = True
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(152, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        Me.dtpFechaDeCreacion.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.txtEstado.Appearance = Appearance4
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 0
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
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.txtEmisor.Appearance = Appearance6
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(201, 21)
        Me.txtEmisor.TabIndex = 4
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
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.txtCodigo.Appearance = Appearance7
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.ReadOnly = True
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
        'grpDetalle
        '
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.Color.YellowGreen
        Appearance8.BorderColor2 = System.Drawing.Color.White
        Appearance8.BorderColor3DBase = System.Drawing.Color.Honeydew
        Me.grpDetalle.Appearance = Appearance8
        Me.grpDetalle.Controls.Add(Me.txtNoGafete)
        Me.grpDetalle.Controls.Add(Me.TipoTraspaleos)
        Me.grpDetalle.Controls.Add(Me.UltraLabel9)
        Me.grpDetalle.Controls.Add(Me.UltraLabel8)
        Me.grpDetalle.Controls.Add(Me.buscaPatente)
        Me.grpDetalle.Controls.Add(Me.UltraLabel6)
        Me.grpDetalle.Controls.Add(Me.txtSelloDestino)
        Me.grpDetalle.Controls.Add(Me.UltraLabel7)
        Me.grpDetalle.Controls.Add(Me.txtContenedorDestino)
        Me.grpDetalle.Controls.Add(Me.UltraLabel1)
        Me.grpDetalle.Controls.Add(Me.lblContenedorOrigne)
        Me.grpDetalle.Controls.Add(Me.txtNombreAgenteAduanal)
        Me.grpDetalle.Controls.Add(Me.txtMarca)
        Me.grpDetalle.Controls.Add(Me.lblMarca)
        Me.grpDetalle.Controls.Add(Me.lblArticulo23)
        Me.grpDetalle.Controls.Add(Me.txtArticulo23)
        Me.grpDetalle.Controls.Add(Me.lblSelloOrigen)
        Me.grpDetalle.Controls.Add(Me.txtSelloOrigen)
        Me.grpDetalle.Controls.Add(Me.lblContenedorOrigen)
        Me.grpDetalle.Controls.Add(Me.txtContenedorOrigen)
        Me.grpDetalle.Controls.Add(Me.txtDescMerc)
        Me.grpDetalle.Controls.Add(Me.UltraLabel5)
        Me.grpDetalle.Controls.Add(Me.txtPeso)
        Me.grpDetalle.Controls.Add(Me.UltraLabel4)
        Me.grpDetalle.Controls.Add(Me.UltraLabel3)
        Me.grpDetalle.Controls.Add(Me.cmbRecintos)
        Me.grpDetalle.Controls.Add(Me.txtPatente)
        Me.grpDetalle.Controls.Add(Me.UltraLabel2)
        Me.grpDetalle.Controls.Add(Me.lblFechadeInicio)
        Me.grpDetalle.Controls.Add(Me.dtpFechaDeInicio)
        Me.grpDetalle.Location = New System.Drawing.Point(7, 127)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(487, 410)
        Me.grpDetalle.TabIndex = 35
        Me.grpDetalle.Text = "Detalle Traspaleo"
        '
        'txtNoGafete
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Beige
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtNoGafete.Appearance = Appearance9
        Me.txtNoGafete.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNoGafete.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNoGafete.Enabled = False
        Me.txtNoGafete.Location = New System.Drawing.Point(102, 184)
        Me.txtNoGafete.MaxLength = 10
        Me.txtNoGafete.Name = "txtNoGafete"
        Me.txtNoGafete.NullText = "Obligatorio"
        Appearance10.AlphaLevel = CType(200, Short)
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance10.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNoGafete.NullTextAppearance = Appearance10
        Me.txtNoGafete.Size = New System.Drawing.Size(99, 21)
        Me.txtNoGafete.TabIndex = 7
        Me.txtNoGafete.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'TipoTraspaleos
        '
        Me.TipoTraspaleos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TipoTraspaleos.DataMember = "TIPO_TRASPALEOS"
        Me.TipoTraspaleos.DataSource = Me.DS_Auxiliar
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TipoTraspaleos.DisplayLayout.Appearance = Appearance30
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn10.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Width = 215
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn2, UltraGridColumn7})
        Me.TipoTraspaleos.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.TipoTraspaleos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TipoTraspaleos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance21.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.TipoTraspaleos.DisplayLayout.GroupByBox.Appearance = Appearance21
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TipoTraspaleos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance22
        Me.TipoTraspaleos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance23.BackColor2 = System.Drawing.SystemColors.Control
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TipoTraspaleos.DisplayLayout.GroupByBox.PromptAppearance = Appearance23
        Me.TipoTraspaleos.DisplayLayout.MaxColScrollRegions = 1
        Me.TipoTraspaleos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TipoTraspaleos.DisplayLayout.Override.ActiveCellAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.SystemColors.Highlight
        Appearance25.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TipoTraspaleos.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Me.TipoTraspaleos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TipoTraspaleos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Me.TipoTraspaleos.DisplayLayout.Override.CardAreaAppearance = Appearance26
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Appearance27.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TipoTraspaleos.DisplayLayout.Override.CellAppearance = Appearance27
        Me.TipoTraspaleos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.TipoTraspaleos.DisplayLayout.Override.CellPadding = 0
        Appearance28.BackColor = System.Drawing.SystemColors.Control
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.TipoTraspaleos.DisplayLayout.Override.GroupByRowAppearance = Appearance28
        Appearance29.TextHAlignAsString = "Left"
        Me.TipoTraspaleos.DisplayLayout.Override.HeaderAppearance = Appearance29
        Me.TipoTraspaleos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.TipoTraspaleos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Me.TipoTraspaleos.DisplayLayout.Override.RowAppearance = Appearance33
        Me.TipoTraspaleos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TipoTraspaleos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance34
        Me.TipoTraspaleos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TipoTraspaleos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TipoTraspaleos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TipoTraspaleos.DisplayMember = "DESCRIPCION"
        Me.TipoTraspaleos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.TipoTraspaleos.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.TipoTraspaleos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoTraspaleos.Location = New System.Drawing.Point(281, 16)
        Me.TipoTraspaleos.Name = "TipoTraspaleos"
        Me.TipoTraspaleos.Size = New System.Drawing.Size(192, 22)
        Me.TipoTraspaleos.TabIndex = 1
        Me.TipoTraspaleos.ValueMember = "NID"
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel9
        '
        Appearance35.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel9.Appearance = Appearance35
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(252, 20)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel9.TabIndex = 81
        Me.UltraLabel9.Text = "Tipo"
        '
        'UltraLabel8
        '
        Appearance36.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel8.Appearance = Appearance36
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(8, 188)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(95, 14)
        Me.UltraLabel8.TabIndex = 78
        Me.UltraLabel8.Text = "Numero de gafete"
        '
        'buscaPatente
        '
        Me.buscaPatente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buscaPatente.Location = New System.Drawing.Point(160, 74)
        Me.buscaPatente.Name = "buscaPatente"
        Me.buscaPatente.Size = New System.Drawing.Size(20, 20)
        Me.buscaPatente.TabIndex = 3
        Me.buscaPatente.Text = "?"
        '
        'UltraLabel6
        '
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel6.Appearance = Appearance37
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(277, 363)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel6.TabIndex = 76
        Me.UltraLabel6.Text = "Sello"
        '
        'txtSelloDestino
        '
        Appearance38.BackColorDisabled = System.Drawing.Color.Beige
        Appearance38.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSelloDestino.Appearance = Appearance38
        Me.txtSelloDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSelloDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtSelloDestino.Enabled = False
        Me.txtSelloDestino.Location = New System.Drawing.Point(311, 358)
        Me.txtSelloDestino.MaxLength = 25
        Me.txtSelloDestino.Name = "txtSelloDestino"
        Me.txtSelloDestino.NullText = "Obligatorio"
        Appearance39.AlphaLevel = CType(200, Short)
        Appearance39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance39.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSelloDestino.NullTextAppearance = Appearance39
        Me.txtSelloDestino.Size = New System.Drawing.Size(159, 21)
        Me.txtSelloDestino.TabIndex = 12
        Me.txtSelloDestino.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel7
        '
        Appearance40.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel7.Appearance = Appearance40
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(34, 363)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(107, 14)
        Me.UltraLabel7.TabIndex = 74
        Me.UltraLabel7.Text = "Numero Contenedor"
        '
        'txtContenedorDestino
        '
        Appearance41.BackColorDisabled = System.Drawing.Color.Beige
        Appearance41.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtContenedorDestino.Appearance = Appearance41
        Me.txtContenedorDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContenedorDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtContenedorDestino.Enabled = False
        Me.txtContenedorDestino.Location = New System.Drawing.Point(143, 358)
        Me.txtContenedorDestino.MaxLength = 15
        Me.txtContenedorDestino.Name = "txtContenedorDestino"
        Me.txtContenedorDestino.NullText = "Obligatorio"
        Appearance42.AlphaLevel = CType(200, Short)
        Appearance42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance42.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtContenedorDestino.NullTextAppearance = Appearance42
        Me.txtContenedorDestino.Size = New System.Drawing.Size(121, 21)
        Me.txtContenedorDestino.TabIndex = 11
        Me.txtContenedorDestino.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel1
        '
        Appearance43.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance43.FontData.BoldAsString = "True"
        Me.UltraLabel1.Appearance = Appearance43
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(9, 333)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(132, 17)
        Me.UltraLabel1.TabIndex = 72
        Me.UltraLabel1.Text = "Contenedor Destino"
        '
        'lblContenedorOrigne
        '
        Appearance44.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance44.FontData.BoldAsString = "True"
        Me.lblContenedorOrigne.Appearance = Appearance44
        Me.lblContenedorOrigne.AutoSize = True
        Me.lblContenedorOrigne.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContenedorOrigne.Location = New System.Drawing.Point(9, 236)
        Me.lblContenedorOrigne.Name = "lblContenedorOrigne"
        Me.lblContenedorOrigne.Size = New System.Drawing.Size(126, 17)
        Me.lblContenedorOrigne.TabIndex = 70
        Me.lblContenedorOrigne.Text = "Contenedor Origen"
        '
        'txtNombreAgenteAduanal
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Beige
        Appearance45.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtNombreAgenteAduanal.Appearance = Appearance45
        Me.txtNombreAgenteAduanal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreAgenteAduanal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreAgenteAduanal.Enabled = False
        Me.txtNombreAgenteAduanal.Location = New System.Drawing.Point(183, 74)
        Me.txtNombreAgenteAduanal.Name = "txtNombreAgenteAduanal"
        Me.txtNombreAgenteAduanal.NullText = "Obligatorio"
        Appearance46.AlphaLevel = CType(200, Short)
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance46.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNombreAgenteAduanal.NullTextAppearance = Appearance46
        Me.txtNombreAgenteAduanal.Size = New System.Drawing.Size(287, 21)
        Me.txtNombreAgenteAduanal.TabIndex = 3
        Me.txtNombreAgenteAduanal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtMarca
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Beige
        Appearance47.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtMarca.Appearance = Appearance47
        Me.txtMarca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMarca.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMarca.Enabled = False
        Me.txtMarca.Location = New System.Drawing.Point(259, 152)
        Me.txtMarca.MaxLength = 300
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.NullText = "Obligatorio"
        Appearance48.AlphaLevel = CType(200, Short)
        Appearance48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance48.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMarca.NullTextAppearance = Appearance48
        Me.txtMarca.Size = New System.Drawing.Size(211, 21)
        Me.txtMarca.TabIndex = 6
        Me.txtMarca.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblMarca
        '
        Appearance49.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblMarca.Appearance = Appearance49
        Me.lblMarca.AutoSize = True
        Me.lblMarca.Location = New System.Drawing.Point(215, 157)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Size = New System.Drawing.Size(36, 14)
        Me.lblMarca.TabIndex = 65
        Me.lblMarca.Text = "Marca"
        '
        'lblArticulo23
        '
        Appearance50.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblArticulo23.Appearance = Appearance50
        Me.lblArticulo23.AutoSize = True
        Me.lblArticulo23.Location = New System.Drawing.Point(0, 295)
        Me.lblArticulo23.Name = "lblArticulo23"
        Me.lblArticulo23.Size = New System.Drawing.Size(140, 14)
        Me.lblArticulo23.TabIndex = 58
        Me.lblArticulo23.Text = "Articulo 23 ò Con. Maritimo"
        '
        'txtArticulo23
        '
        Appearance51.BackColorDisabled = System.Drawing.Color.Beige
        Appearance51.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtArticulo23.Appearance = Appearance51
        Me.txtArticulo23.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArticulo23.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtArticulo23.Enabled = False
        Me.txtArticulo23.Location = New System.Drawing.Point(143, 292)
        Me.txtArticulo23.MaxLength = 20
        Me.txtArticulo23.Name = "txtArticulo23"
        Me.txtArticulo23.NullText = "Obligatorio"
        Appearance52.AlphaLevel = CType(200, Short)
        Appearance52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance52.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtArticulo23.NullTextAppearance = Appearance52
        Me.txtArticulo23.Size = New System.Drawing.Size(326, 21)
        Me.txtArticulo23.TabIndex = 10
        Me.txtArticulo23.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSelloOrigen
        '
        Appearance53.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblSelloOrigen.Appearance = Appearance53
        Me.lblSelloOrigen.AutoSize = True
        Me.lblSelloOrigen.Location = New System.Drawing.Point(273, 265)
        Me.lblSelloOrigen.Name = "lblSelloOrigen"
        Me.lblSelloOrigen.Size = New System.Drawing.Size(29, 14)
        Me.lblSelloOrigen.TabIndex = 56
        Me.lblSelloOrigen.Text = "Sello"
        '
        'txtSelloOrigen
        '
        Appearance54.BackColorDisabled = System.Drawing.Color.Beige
        Appearance54.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSelloOrigen.Appearance = Appearance54
        Me.txtSelloOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSelloOrigen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtSelloOrigen.Enabled = False
        Me.txtSelloOrigen.Location = New System.Drawing.Point(308, 261)
        Me.txtSelloOrigen.MaxLength = 25
        Me.txtSelloOrigen.Name = "txtSelloOrigen"
        Me.txtSelloOrigen.NullText = "Obligatorio"
        Appearance55.AlphaLevel = CType(200, Short)
        Appearance55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance55.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSelloOrigen.NullTextAppearance = Appearance55
        Me.txtSelloOrigen.Size = New System.Drawing.Size(162, 21)
        Me.txtSelloOrigen.TabIndex = 9
        Me.txtSelloOrigen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblContenedorOrigen
        '
        Appearance56.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblContenedorOrigen.Appearance = Appearance56
        Me.lblContenedorOrigen.AutoSize = True
        Me.lblContenedorOrigen.Location = New System.Drawing.Point(34, 264)
        Me.lblContenedorOrigen.Name = "lblContenedorOrigen"
        Me.lblContenedorOrigen.Size = New System.Drawing.Size(107, 14)
        Me.lblContenedorOrigen.TabIndex = 54
        Me.lblContenedorOrigen.Text = "Numero Contenedor"
        '
        'txtContenedorOrigen
        '
        Appearance58.BackColorDisabled = System.Drawing.Color.Beige
        Appearance58.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtContenedorOrigen.Appearance = Appearance58
        Me.txtContenedorOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContenedorOrigen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtContenedorOrigen.Enabled = False
        Me.txtContenedorOrigen.Location = New System.Drawing.Point(143, 260)
        Me.txtContenedorOrigen.MaxLength = 15
        Me.txtContenedorOrigen.Name = "txtContenedorOrigen"
        Me.txtContenedorOrigen.NullText = "Obligatorio"
        Appearance61.AlphaLevel = CType(200, Short)
        Appearance61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance61.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtContenedorOrigen.NullTextAppearance = Appearance61
        Me.txtContenedorOrigen.Size = New System.Drawing.Size(124, 21)
        Me.txtContenedorOrigen.TabIndex = 8
        Me.txtContenedorOrigen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtDescMerc
        '
        Appearance62.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescMerc.Appearance = Appearance62
        Me.txtDescMerc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescMerc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDescMerc.Enabled = False
        Me.txtDescMerc.Location = New System.Drawing.Point(102, 100)
        Me.txtDescMerc.MaxLength = 1000
        Me.txtDescMerc.Multiline = True
        Me.txtDescMerc.Name = "txtDescMerc"
        Me.txtDescMerc.NullText = "Obligatorio"
        Appearance63.AlphaLevel = CType(200, Short)
        Appearance63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance63.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescMerc.NullTextAppearance = Appearance63
        Me.txtDescMerc.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescMerc.Size = New System.Drawing.Size(368, 49)
        Me.txtDescMerc.TabIndex = 4
        '
        'UltraLabel5
        '
        Appearance64.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel5.Appearance = Appearance64
        Me.UltraLabel5.Location = New System.Drawing.Point(7, 110)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(99, 39)
        Me.UltraLabel5.TabIndex = 48
        Me.UltraLabel5.Text = "Descripción de la Mercancía"
        '
        'txtPeso
        '
        Appearance65.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtPeso.Appearance = Appearance65
        Me.txtPeso.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPeso.Enabled = False
        Me.txtPeso.Location = New System.Drawing.Point(102, 153)
        Me.txtPeso.MaskInput = "{LOC}-nnnnnnnnnn.nn"
        Me.txtPeso.Name = "txtPeso"
        Me.txtPeso.NullText = "Obligatorio"
        Me.txtPeso.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPeso.Size = New System.Drawing.Size(100, 21)
        Me.txtPeso.TabIndex = 5
        '
        'UltraLabel4
        '
        Appearance66.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel4.Appearance = Appearance66
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(7, 156)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(30, 14)
        Me.UltraLabel4.TabIndex = 51
        Me.UltraLabel4.Text = "Peso"
        '
        'UltraLabel3
        '
        Appearance67.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel3.Appearance = Appearance67
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(7, 78)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel3.TabIndex = 48
        Me.UltraLabel3.Text = "Patente"
        '
        'cmbRecintos
        '
        Appearance68.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbRecintos.Appearance = Appearance68
        Me.cmbRecintos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRecintos.DataMember = "RECINTOS"
        Me.cmbRecintos.DataSource = Me.DS_Auxiliar
        Appearance69.BackColor = System.Drawing.Color.White
        Appearance69.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance69.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.Appearance = Appearance69
        Me.cmbRecintos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance81.ImageBackground = CType(resources.GetObject("Appearance61.ImageBackground"), System.Drawing.Image)
        Appearance81.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance81.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance81.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance81
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance82.BackColor = System.Drawing.Color.White
        Appearance82.BorderColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Appearance = Appearance82
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn13.Width = 410
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn19.Hidden = True
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn11, UltraGridColumn13, UltraGridColumn19})
        Me.cmbRecintos.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.cmbRecintos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance83.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance83.FontData.Name = "Trebuchet MS"
        Appearance83.FontData.SizeInPoints = 9.0!
        Appearance83.ForeColor = System.Drawing.Color.White
        Appearance83.TextHAlignAsString = "Right"
        Me.cmbRecintos.DisplayLayout.CaptionAppearance = Appearance83
        Me.cmbRecintos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance84.FontData.BoldAsString = "True"
        Appearance84.FontData.Name = "Trebuchet MS"
        Appearance84.FontData.SizeInPoints = 10.0!
        Appearance84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance84.ImageBackground = CType(resources.GetObject("Appearance64.ImageBackground"), System.Drawing.Image)
        Appearance84.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance84.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.GroupByBox.Appearance = Appearance84
        Me.cmbRecintos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance85.BackColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.CardAreaAppearance = Appearance85
        Appearance86.BorderColor = System.Drawing.Color.Transparent
        Appearance86.FontData.Name = "Verdana"
        Me.cmbRecintos.DisplayLayout.Override.CellAppearance = Appearance86
        Appearance87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance87.ImageBackground = CType(resources.GetObject("Appearance67.ImageBackground"), System.Drawing.Image)
        Appearance87.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance87.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.CellButtonAppearance = Appearance87
        Appearance88.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.Override.FilterCellAppearance = Appearance88
        Appearance89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance89.ImageBackground = CType(resources.GetObject("Appearance69.ImageBackground"), System.Drawing.Image)
        Appearance89.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbRecintos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance89
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance90.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmbRecintos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance90
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance91.FontData.BoldAsString = "True"
        Appearance91.FontData.Name = "Trebuchet MS"
        Appearance91.FontData.SizeInPoints = 10.0!
        Appearance91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance91.ImageBackground = CType(resources.GetObject("Appearance71.ImageBackground"), System.Drawing.Image)
        Appearance91.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance91.TextHAlignAsString = "Left"
        Appearance91.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmbRecintos.DisplayLayout.Override.HeaderAppearance = Appearance91
        Me.cmbRecintos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance92.BorderColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.RowAppearance = Appearance92
        Appearance93.BackColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Override.RowSelectorAppearance = Appearance93
        Appearance94.BorderColor = System.Drawing.Color.Transparent
        Appearance94.ForeColor = System.Drawing.Color.Black
        Me.cmbRecintos.DisplayLayout.Override.SelectedCellAppearance = Appearance94
        Appearance95.BorderColor = System.Drawing.Color.Transparent
        Appearance95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance95.ImageBackground = CType(resources.GetObject("Appearance75.ImageBackground"), System.Drawing.Image)
        Appearance95.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance95.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.SelectedRowAppearance = Appearance95
        Appearance96.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance96.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.Appearance = Appearance96
        Appearance97.ImageBackground = CType(resources.GetObject("Appearance77.ImageBackground"), System.Drawing.Image)
        Appearance97.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook3.AppearanceHorizontal = Appearance97
        Appearance98.ImageBackground = CType(resources.GetObject("Appearance78.ImageBackground"), System.Drawing.Image)
        Appearance98.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance98.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.AppearanceVertical = Appearance98
        Appearance99.ImageBackground = CType(resources.GetObject("Appearance79.ImageBackground"), System.Drawing.Image)
        Appearance99.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook3.TrackAppearanceHorizontal = Appearance99
        Appearance100.ImageBackground = CType(resources.GetObject("Appearance80.ImageBackground"), System.Drawing.Image)
        Appearance100.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance100.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.TrackAppearanceVertical = Appearance100
        Me.cmbRecintos.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.cmbRecintos.DisplayMember = "RAZONSOCIAL"
        Me.cmbRecintos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRecintos.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbRecintos.Enabled = False
        Me.cmbRecintos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbRecintos.Location = New System.Drawing.Point(102, 47)
        Me.cmbRecintos.Name = "cmbRecintos"
        Me.cmbRecintos.NullText = "Obligatorio"
        Me.cmbRecintos.Size = New System.Drawing.Size(368, 22)
        Me.cmbRecintos.TabIndex = 2
        Me.cmbRecintos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbRecintos.ValueMember = "NID"
        '
        'txtPatente
        '
        Me.txtPatente.AcceptsReturn = True
        Appearance70.BackColorDisabled = System.Drawing.Color.Beige
        Appearance70.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtPatente.Appearance = Appearance70
        Me.txtPatente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPatente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPatente.Enabled = False
        Me.txtPatente.Location = New System.Drawing.Point(102, 74)
        Me.txtPatente.Name = "txtPatente"
        Me.txtPatente.NullText = "Obligatorio"
        Appearance71.AlphaLevel = CType(200, Short)
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance71.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPatente.NullTextAppearance = Appearance71
        Me.txtPatente.Size = New System.Drawing.Size(57, 21)
        Me.txtPatente.TabIndex = 2
        Me.txtPatente.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel2
        '
        Appearance72.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel2.Appearance = Appearance72
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(7, 52)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel2.TabIndex = 48
        Me.UltraLabel2.Text = "Recinto"
        '
        'lblFechadeInicio
        '
        Appearance73.BackColor = System.Drawing.Color.Transparent
        Appearance73.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechadeInicio.Appearance = Appearance73
        Me.lblFechadeInicio.AutoSize = True
        Me.lblFechadeInicio.Location = New System.Drawing.Point(7, 21)
        Me.lblFechadeInicio.Name = "lblFechadeInicio"
        Me.lblFechadeInicio.Size = New System.Drawing.Size(101, 14)
        Me.lblFechadeInicio.TabIndex = 28
        Me.lblFechadeInicio.Text = "Fecha Programada"
        '
        'dtpFechaDeInicio
        '
        Appearance74.BackColorDisabled = System.Drawing.Color.Beige
        Me.dtpFechaDeInicio.Appearance = Appearance74
        Me.dtpFechaDeInicio.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeInicio.Enabled = False
        Me.dtpFechaDeInicio.Location = New System.Drawing.Point(112, 16)
        Me.dtpFechaDeInicio.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaDeInicio.Name = "dtpFechaDeInicio"
        Me.dtpFechaDeInicio.NullText = "Obligatorio"
        Me.dtpFechaDeInicio.Size = New System.Drawing.Size(108, 21)
        Me.dtpFechaDeInicio.TabIndex = 0
        Me.dtpFechaDeInicio.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UcArchivos1
        '
        Me.UcArchivos1.BackColor = System.Drawing.Color.Transparent
        Me.UcArchivos1.Location = New System.Drawing.Point(509, 380)
        Me.UcArchivos1.Name = "UcArchivos1"
        Me.UcArchivos1.Size = New System.Drawing.Size(468, 160)
        Me.UcArchivos1.TabIndex = 22
        '
        'ARCHIVOSBindingSource
        '
        Me.ARCHIVOSBindingSource.DataMember = "ARCHIVOS"
        Me.ARCHIVOSBindingSource.DataSource = Me.DS_Auxiliar
        '
        'RECINTOSBindingSource
        '
        Me.RECINTOSBindingSource.AllowNew = True
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.RECINTOSBindingSource.DataSource = Me.DS_Auxiliar
        '
        'TRASPALEOSBinding
        '
        Me.TRASPALEOSBinding.DataMember = "TIPO_TRASPALEOS"
        Me.TRASPALEOSBinding.DataSource = Me.DS_Auxiliar
        '
        'documentoAduanaMultTraspaleo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(995, 545)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.UcArchivos1)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Controls.Add(Me.grpDetalle)
        Me.Name = "documentoAduanaMultTraspaleo"
        Me.Text = "Solicitud de Traspaleo"
        Me.Controls.SetChildIndex(Me.grpDetalle, 0)
        Me.Controls.SetChildIndex(Me.grpCuerpo, 0)
        Me.Controls.SetChildIndex(Me.UcArchivos1, 0)
        Me.Controls.SetChildIndex(Me.grpEncabezado, 0)
        Me.Controls.SetChildIndex(Me.BarraSuperior1, 0)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo.ResumeLayout(False)
        Me.grpCuerpo.PerformLayout()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentariosSolicitante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetalle.ResumeLayout(False)
        Me.grpDetalle.PerformLayout()
        CType(Me.txtNoGafete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoTraspaleos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContenedorDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreAgenteAduanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulo23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContenedorOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescMerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRASPALEOSBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
