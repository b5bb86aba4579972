Partial Class documentoAduanaMultEtiquetados
    Inherits MdlGeneralesEX.DefaultForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPO_UNIDADES", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoAduanaMultEtiquetados))
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO ")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtReferenciaAduana = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtobservacionessupervisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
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
        Me.fechaFin = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.txtNormaCampo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.txtNorma = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.txtRetencion = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTipo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtSello = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.txtContenedor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtDescMerc = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCantidad = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtPedimento = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtPatente = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFechadeInicio = New Infragistics.Win.Misc.UltraLabel
        Me.fechaInicio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UcArchivos1 = New MdlGeneralesEX.ucArchivos
        Me.Archivos1 = New MdlGeneralesEX.archivos
        Me.tipoUnidadesBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbUnidades = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DS_Auxiliar = New DS_Auxiliar
        Me.cmbRecintos = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.ARCHIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RECINTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        CType(Me.fechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNormaCampo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNorma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRetencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSello, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContenedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescMerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Archivos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tipoUnidadesBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(985, 42)
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Controls.Add(Me.txtReferenciaAduana)
        Me.grpCuerpo.Controls.Add(Me.txtobservacionessupervisor)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel1)
        Me.grpCuerpo.Controls.Add(Me.lblReferenciaAduana)
        Me.grpCuerpo.Controls.Add(Me.txtComentariosSolicitante)
        Me.grpCuerpo.Controls.Add(Me.lblDescripcion)
        Me.grpCuerpo.Location = New System.Drawing.Point(503, 48)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(476, 307)
        Me.grpCuerpo.TabIndex = 37
        Me.grpCuerpo.Text = "Justificación y Comentarios"
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'txtReferenciaAduana
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtReferenciaAduana.Appearance = Appearance1
        Me.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtReferenciaAduana.Enabled = False
        Me.txtReferenciaAduana.Location = New System.Drawing.Point(8, 128)
        Me.txtReferenciaAduana.MaxLength = 1000
        Me.txtReferenciaAduana.Multiline = True
        Me.txtReferenciaAduana.Name = "txtReferenciaAduana"
        Me.txtReferenciaAduana.NullText = "No hay comentarios"
        Appearance12.AlphaLevel = CType(200, Short)
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance12.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReferenciaAduana.NullTextAppearance = Appearance12
        Me.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferenciaAduana.Size = New System.Drawing.Size(460, 72)
        Me.txtReferenciaAduana.TabIndex = 15
        '
        'txtobservacionessupervisor
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobservacionessupervisor.Appearance = Appearance23
        Me.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtobservacionessupervisor.Enabled = False
        Me.txtobservacionessupervisor.Location = New System.Drawing.Point(8, 225)
        Me.txtobservacionessupervisor.MaxLength = 1000
        Me.txtobservacionessupervisor.Multiline = True
        Me.txtobservacionessupervisor.Name = "txtobservacionessupervisor"
        Me.txtobservacionessupervisor.NullText = "No hay comentarios"
        Appearance34.AlphaLevel = CType(200, Short)
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance34.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtobservacionessupervisor.NullTextAppearance = Appearance34
        Me.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobservacionessupervisor.Size = New System.Drawing.Size(460, 72)
        Me.txtobservacionessupervisor.TabIndex = 16
        '
        'UltraLabel1
        '
        Appearance45.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = Appearance45
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(7, 206)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(141, 14)
        Me.UltraLabel1.TabIndex = 46
        Me.UltraLabel1.Text = "Comentarios de Supervisor"
        '
        'lblReferenciaAduana
        '
        Appearance56.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblReferenciaAduana.Appearance = Appearance56
        Me.lblReferenciaAduana.AutoSize = True
        Me.lblReferenciaAduana.Location = New System.Drawing.Point(7, 109)
        Me.lblReferenciaAduana.Name = "lblReferenciaAduana"
        Me.lblReferenciaAduana.Size = New System.Drawing.Size(161, 14)
        Me.lblReferenciaAduana.TabIndex = 34
        Me.lblReferenciaAduana.Text = "Comentarios Operador Aduana"
        '
        'txtComentariosSolicitante
        '
        Appearance67.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtComentariosSolicitante.Appearance = Appearance67
        Me.txtComentariosSolicitante.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentariosSolicitante.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComentariosSolicitante.Enabled = False
        Me.txtComentariosSolicitante.Location = New System.Drawing.Point(8, 33)
        Me.txtComentariosSolicitante.MaxLength = 1000
        Me.txtComentariosSolicitante.Multiline = True
        Me.txtComentariosSolicitante.Name = "txtComentariosSolicitante"
        Me.txtComentariosSolicitante.NullText = "Obligatorio"
        Appearance78.AlphaLevel = CType(200, Short)
        Appearance78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance78.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtComentariosSolicitante.NullTextAppearance = Appearance78
        Me.txtComentariosSolicitante.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentariosSolicitante.Size = New System.Drawing.Size(460, 72)
        Me.txtComentariosSolicitante.TabIndex = 14
        '
        'lblDescripcion
        '
        Appearance81.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblDescripcion.Appearance = Appearance81
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(7, 17)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(142, 14)
        Me.lblDescripcion.TabIndex = 25
        Me.lblDescripcion.Text = "Justificación del Etiquetado"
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
        Me.grpEncabezado.Size = New System.Drawing.Size(491, 78)
        Me.grpEncabezado.TabIndex = 36
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(34, 23)
        Me.lstCodigos.TabIndex = 26
        Me.lstCodigos.UseCompatibleStateImageBehavior = False
        Me.lstCodigos.Visible = False
        '
        'dtpFechaDeCreacion
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.dtpFechaDeCreacion.Appearance = Appearance2
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.ReadOnly = True
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 9
        Me.dtpFechaDeCreacion.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.txtEstado.Appearance = Appearance3
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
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
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.txtEmisor.Appearance = Appearance4
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(193, 21)
        Me.txtEmisor.TabIndex = 6
        Me.txtEmisor.Text = "Ramiro Salas"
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
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.txtCodigo.Appearance = Appearance5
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
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.Color.YellowGreen
        Appearance6.BorderColor2 = System.Drawing.Color.White
        Appearance6.BorderColor3DBase = System.Drawing.Color.Honeydew
        Me.grpDetalle.Appearance = Appearance6
        Me.grpDetalle.Controls.Add(Me.fechaFin)
        Me.grpDetalle.Controls.Add(Me.UltraLabel10)
        Me.grpDetalle.Controls.Add(Me.UltraLabel7)
        Me.grpDetalle.Controls.Add(Me.cmbUnidades)
        Me.grpDetalle.Controls.Add(Me.UltraLabel13)
        Me.grpDetalle.Controls.Add(Me.txtNormaCampo)
        Me.grpDetalle.Controls.Add(Me.UltraLabel12)
        Me.grpDetalle.Controls.Add(Me.txtNorma)
        Me.grpDetalle.Controls.Add(Me.UltraLabel11)
        Me.grpDetalle.Controls.Add(Me.UltraLabel9)
        Me.grpDetalle.Controls.Add(Me.txtRetencion)
        Me.grpDetalle.Controls.Add(Me.UltraLabel8)
        Me.grpDetalle.Controls.Add(Me.txtTipo)
        Me.grpDetalle.Controls.Add(Me.txtSello)
        Me.grpDetalle.Controls.Add(Me.UltraLabel14)
        Me.grpDetalle.Controls.Add(Me.UltraLabel6)
        Me.grpDetalle.Controls.Add(Me.txtContenedor)
        Me.grpDetalle.Controls.Add(Me.txtDescMerc)
        Me.grpDetalle.Controls.Add(Me.UltraLabel5)
        Me.grpDetalle.Controls.Add(Me.txtCantidad)
        Me.grpDetalle.Controls.Add(Me.txtPedimento)
        Me.grpDetalle.Controls.Add(Me.UltraLabel4)
        Me.grpDetalle.Controls.Add(Me.UltraLabel3)
        Me.grpDetalle.Controls.Add(Me.cmbRecintos)
        Me.grpDetalle.Controls.Add(Me.txtPatente)
        Me.grpDetalle.Controls.Add(Me.UltraLabel2)
        Me.grpDetalle.Controls.Add(Me.lblFechadeInicio)
        Me.grpDetalle.Controls.Add(Me.fechaInicio)
        Me.grpDetalle.Location = New System.Drawing.Point(6, 127)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(491, 376)
        Me.grpDetalle.TabIndex = 35
        Me.grpDetalle.Text = "Detalle Etiquetado"
        '
        'fechaFin
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Beige
        Me.fechaFin.Appearance = Appearance7
        Me.fechaFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.fechaFin.Enabled = False
        Me.fechaFin.Location = New System.Drawing.Point(250, 17)
        Me.fechaFin.MaskInput = "dd/mm/yyyy hh:mm"
        Me.fechaFin.MinDate = New Date(2010, 5, 18, 0, 0, 0, 0)
        Me.fechaFin.Name = "fechaFin"
        Me.fechaFin.Size = New System.Drawing.Size(106, 21)
        Me.fechaFin.TabIndex = 1
        '
        'UltraLabel10
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel10.Appearance = Appearance8
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(231, 22)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(13, 14)
        Me.UltraLabel10.TabIndex = 70
        Me.UltraLabel10.Text = "al"
        '
        'UltraLabel7
        '
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel7.Appearance = Appearance9
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(238, 110)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(53, 14)
        Me.UltraLabel7.TabIndex = 69
        Me.UltraLabel7.Text = "U.Medida"
        '
        'UltraLabel13
        '
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel13.Appearance = Appearance24
        Me.UltraLabel13.AutoSize = True
        Me.UltraLabel13.Location = New System.Drawing.Point(4, 311)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(107, 14)
        Me.UltraLabel13.TabIndex = 67
        Me.UltraLabel13.Text = "Apartado de la NOM"
        '
        'txtNormaCampo
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Beige
        Appearance25.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtNormaCampo.Appearance = Appearance25
        Me.txtNormaCampo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNormaCampo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNormaCampo.Enabled = False
        Me.txtNormaCampo.Location = New System.Drawing.Point(122, 307)
        Me.txtNormaCampo.MaxLength = 100
        Me.txtNormaCampo.Name = "txtNormaCampo"
        Me.txtNormaCampo.NullText = "Obligatorio"
        Appearance26.AlphaLevel = CType(200, Short)
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance26.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNormaCampo.NullTextAppearance = Appearance26
        Me.txtNormaCampo.Size = New System.Drawing.Size(349, 21)
        Me.txtNormaCampo.TabIndex = 12
        Me.txtNormaCampo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel12
        '
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel12.Appearance = Appearance27
        Me.UltraLabel12.AutoSize = True
        Me.UltraLabel12.Location = New System.Drawing.Point(4, 110)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(50, 14)
        Me.UltraLabel12.TabIndex = 65
        Me.UltraLabel12.Text = "Cantidad"
        '
        'txtNorma
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.Beige
        Appearance28.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtNorma.Appearance = Appearance28
        Me.txtNorma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNorma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNorma.Enabled = False
        Me.txtNorma.Location = New System.Drawing.Point(121, 266)
        Me.txtNorma.MaxLength = 500
        Me.txtNorma.Multiline = True
        Me.txtNorma.Name = "txtNorma"
        Me.txtNorma.NullText = "Obligatorio"
        Appearance29.AlphaLevel = CType(200, Short)
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance29.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNorma.NullTextAppearance = Appearance29
        Me.txtNorma.Size = New System.Drawing.Size(349, 33)
        Me.txtNorma.TabIndex = 11
        Me.txtNorma.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel11
        '
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel11.Appearance = Appearance30
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(4, 274)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(116, 14)
        Me.UltraLabel11.TabIndex = 63
        Me.UltraLabel11.Text = "Descripcion de Norma"
        '
        'UltraLabel9
        '
        Appearance31.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel9.Appearance = Appearance31
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(4, 341)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(114, 14)
        Me.UltraLabel9.TabIndex = 60
        Me.UltraLabel9.Text = "Retención / No.PAMA"
        '
        'txtRetencion
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Beige
        Appearance32.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtRetencion.Appearance = Appearance32
        Me.txtRetencion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRetencion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRetencion.Enabled = False
        Me.txtRetencion.Location = New System.Drawing.Point(121, 337)
        Me.txtRetencion.MaxLength = 20
        Me.txtRetencion.Name = "txtRetencion"
        Me.txtRetencion.NullText = "Obligatorio"
        Appearance33.AlphaLevel = CType(200, Short)
        Appearance33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance33.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRetencion.NullTextAppearance = Appearance33
        Me.txtRetencion.Size = New System.Drawing.Size(215, 21)
        Me.txtRetencion.TabIndex = 13
        Me.txtRetencion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel8
        '
        Appearance35.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel8.Appearance = Appearance35
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(4, 242)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(99, 14)
        Me.UltraLabel8.TabIndex = 58
        Me.UltraLabel8.Text = "Tipo de Etiquetado"
        '
        'txtTipo
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Beige
        Appearance36.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtTipo.Appearance = Appearance36
        Me.txtTipo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTipo.Enabled = False
        Me.txtTipo.Location = New System.Drawing.Point(121, 238)
        Me.txtTipo.MaxLength = 50
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.NullText = "Obligatorio"
        Appearance37.AlphaLevel = CType(200, Short)
        Appearance37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance37.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTipo.NullTextAppearance = Appearance37
        Me.txtTipo.Size = New System.Drawing.Size(215, 21)
        Me.txtTipo.TabIndex = 10
        Me.txtTipo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtSello
        '
        Appearance38.BackColorDisabled = System.Drawing.Color.Beige
        Appearance38.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSello.Appearance = Appearance38
        Me.txtSello.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSello.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtSello.Enabled = False
        Me.txtSello.Location = New System.Drawing.Point(121, 211)
        Me.txtSello.MaxLength = 25
        Me.txtSello.Name = "txtSello"
        Me.txtSello.NullText = "Obligatorio"
        Appearance39.AlphaLevel = CType(200, Short)
        Appearance39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance39.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSello.NullTextAppearance = Appearance39
        Me.txtSello.Size = New System.Drawing.Size(352, 21)
        Me.txtSello.TabIndex = 9
        Me.txtSello.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel14
        '
        Appearance40.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel14.Appearance = Appearance40
        Me.UltraLabel14.AutoSize = True
        Me.UltraLabel14.Location = New System.Drawing.Point(4, 215)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel14.TabIndex = 54
        Me.UltraLabel14.Text = "Sello"
        '
        'UltraLabel6
        '
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel6.Appearance = Appearance41
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(4, 188)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(107, 14)
        Me.UltraLabel6.TabIndex = 54
        Me.UltraLabel6.Text = "Numero Contenedor"
        '
        'txtContenedor
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Beige
        Appearance42.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtContenedor.Appearance = Appearance42
        Me.txtContenedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContenedor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtContenedor.Enabled = False
        Me.txtContenedor.Location = New System.Drawing.Point(121, 184)
        Me.txtContenedor.MaxLength = 14
        Me.txtContenedor.Name = "txtContenedor"
        Me.txtContenedor.NullText = "Obligatorio"
        Appearance43.AlphaLevel = CType(200, Short)
        Appearance43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance43.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtContenedor.NullTextAppearance = Appearance43
        Me.txtContenedor.Size = New System.Drawing.Size(352, 21)
        Me.txtContenedor.TabIndex = 8
        Me.txtContenedor.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtDescMerc
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescMerc.Appearance = Appearance44
        Me.txtDescMerc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescMerc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDescMerc.Enabled = False
        Me.txtDescMerc.Location = New System.Drawing.Point(121, 139)
        Me.txtDescMerc.MaxLength = 2000
        Me.txtDescMerc.Multiline = True
        Me.txtDescMerc.Name = "txtDescMerc"
        Me.txtDescMerc.NullText = "Obligatorio"
        Appearance46.AlphaLevel = CType(200, Short)
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance46.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescMerc.NullTextAppearance = Appearance46
        Me.txtDescMerc.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescMerc.Size = New System.Drawing.Size(352, 39)
        Me.txtDescMerc.TabIndex = 7
        '
        'UltraLabel5
        '
        Appearance47.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel5.Appearance = Appearance47
        Me.UltraLabel5.Location = New System.Drawing.Point(4, 143)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(111, 39)
        Me.UltraLabel5.TabIndex = 48
        Me.UltraLabel5.Text = "Descripción de la Mercancía"
        '
        'txtCantidad
        '
        Appearance48.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtCantidad.Appearance = Appearance48
        Me.txtCantidad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCantidad.Enabled = False
        Me.txtCantidad.Location = New System.Drawing.Point(119, 106)
        Me.txtCantidad.MaskInput = "nnnnnnnnnnn"
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(108, 21)
        Me.txtCantidad.TabIndex = 5
        '
        'txtPedimento
        '
        Appearance49.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtPedimento.Appearance = Appearance49
        Me.txtPedimento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPedimento.Enabled = False
        Me.txtPedimento.Location = New System.Drawing.Point(302, 81)
        Me.txtPedimento.MaskInput = "nnnnnnnnnnn"
        Me.txtPedimento.Name = "txtPedimento"
        Me.txtPedimento.Size = New System.Drawing.Size(101, 21)
        Me.txtPedimento.TabIndex = 4
        '
        'UltraLabel4
        '
        Appearance50.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel4.Appearance = Appearance50
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(238, 83)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(58, 14)
        Me.UltraLabel4.TabIndex = 51
        Me.UltraLabel4.Text = "Pedimento"
        '
        'UltraLabel3
        '
        Appearance51.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel3.Appearance = Appearance51
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(4, 88)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel3.TabIndex = 48
        Me.UltraLabel3.Text = "Patente"
        '
        'txtPatente
        '
        Me.txtPatente.AcceptsReturn = True
        Appearance76.BackColorDisabled = System.Drawing.Color.Beige
        Appearance76.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtPatente.Appearance = Appearance76
        Me.txtPatente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPatente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPatente.Enabled = False
        Me.txtPatente.Location = New System.Drawing.Point(119, 79)
        Me.txtPatente.MaxLength = 5
        Me.txtPatente.Name = "txtPatente"
        Me.txtPatente.Size = New System.Drawing.Size(108, 21)
        Me.txtPatente.TabIndex = 3
        Me.txtPatente.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel2
        '
        Appearance77.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel2.Appearance = Appearance77
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(6, 51)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel2.TabIndex = 48
        Me.UltraLabel2.Text = "Recinto"
        '
        'lblFechadeInicio
        '
        Appearance79.BackColor = System.Drawing.Color.Transparent
        Appearance79.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFechadeInicio.Appearance = Appearance79
        Me.lblFechadeInicio.AutoSize = True
        Me.lblFechadeInicio.Location = New System.Drawing.Point(4, 22)
        Me.lblFechadeInicio.Name = "lblFechadeInicio"
        Me.lblFechadeInicio.Size = New System.Drawing.Size(66, 14)
        Me.lblFechadeInicio.TabIndex = 28
        Me.lblFechadeInicio.Text = "Vigencia del"
        '
        'fechaInicio
        '
        Appearance80.BackColorDisabled = System.Drawing.Color.Beige
        Me.fechaInicio.Appearance = Appearance80
        Me.fechaInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.fechaInicio.Enabled = False
        Me.fechaInicio.Location = New System.Drawing.Point(119, 18)
        Me.fechaInicio.MaskInput = "dd/mm/yyyy hh:mm"
        Me.fechaInicio.MinDate = New Date(2010, 5, 18, 0, 0, 0, 0)
        Me.fechaInicio.Name = "fechaInicio"
        Me.fechaInicio.Size = New System.Drawing.Size(106, 21)
        Me.fechaInicio.TabIndex = 0
        '
        'UcArchivos1
        '
        Me.UcArchivos1.BackColor = System.Drawing.Color.Transparent
        Me.UcArchivos1.Location = New System.Drawing.Point(507, 358)
        Me.UcArchivos1.Name = "UcArchivos1"
        Me.UcArchivos1.Size = New System.Drawing.Size(466, 153)
        Me.UcArchivos1.TabIndex = 0
        '
        'Archivos1
        '
        Me.Archivos1.DataSetName = "archivos"
        Me.Archivos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbUnidades
        '
        Me.cmbUnidades.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbUnidades.DataMember = "TIPO_UNIDADES"
        Me.cmbUnidades.DataSource = Me.DS_Auxiliar
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbUnidades.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.cmbUnidades.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.cmbUnidades.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbUnidades.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbUnidades.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbUnidades.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.cmbUnidades.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbUnidades.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.cmbUnidades.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbUnidades.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbUnidades.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Highlight
        Appearance16.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbUnidades.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Me.cmbUnidades.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbUnidades.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUnidades.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbUnidades.DisplayLayout.Override.CellAppearance = Appearance18
        Me.cmbUnidades.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmbUnidades.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbUnidades.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        Appearance20.TextHAlignAsString = "Left"
        Me.cmbUnidades.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.cmbUnidades.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbUnidades.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.BorderColor = System.Drawing.Color.Silver
        Me.cmbUnidades.DisplayLayout.Override.RowAppearance = Appearance21
        Me.cmbUnidades.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbUnidades.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Me.cmbUnidades.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbUnidades.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbUnidades.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbUnidades.DisplayMember = "DESCRIPCION"
        Me.cmbUnidades.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbUnidades.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbUnidades.Enabled = False
        Me.cmbUnidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUnidades.Location = New System.Drawing.Point(302, 108)
        Me.cmbUnidades.Name = "cmbUnidades"
        Me.cmbUnidades.Size = New System.Drawing.Size(108, 22)
        Me.cmbUnidades.TabIndex = 6
        Me.cmbUnidades.ValueMember = "NID"
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbRecintos
        '
        Appearance52.BackColorDisabled = System.Drawing.Color.Beige
        Me.cmbRecintos.Appearance = Appearance52
        Me.cmbRecintos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRecintos.DataMember = "RECINTOS"
        Me.cmbRecintos.DataSource = Me.DS_Auxiliar
        Appearance53.BackColor = System.Drawing.Color.White
        Appearance53.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.Appearance = Appearance53
        Me.cmbRecintos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance54.ImageBackground = CType(resources.GetObject("Appearance58.ImageBackground"), System.Drawing.Image)
        Appearance54.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance54.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance54.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance54
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonConnectorStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance55.BackColor = System.Drawing.Color.White
        Appearance55.BorderColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Appearance = Appearance55
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 10
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 10
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn6.Width = 300
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 10
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.cmbRecintos.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmbRecintos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintos.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance57.FontData.Name = "Trebuchet MS"
        Appearance57.FontData.SizeInPoints = 9.0!
        Appearance57.ForeColor = System.Drawing.Color.White
        Appearance57.TextHAlignAsString = "Right"
        Me.cmbRecintos.DisplayLayout.CaptionAppearance = Appearance57
        Me.cmbRecintos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbRecintos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbRecintos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance58.FontData.BoldAsString = "True"
        Appearance58.FontData.Name = "Trebuchet MS"
        Appearance58.FontData.SizeInPoints = 10.0!
        Appearance58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance58.ImageBackground = CType(resources.GetObject("Appearance61.ImageBackground"), System.Drawing.Image)
        Appearance58.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance58.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.GroupByBox.Appearance = Appearance58
        Me.cmbRecintos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmbRecintos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance59.BackColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.CardAreaAppearance = Appearance59
        Appearance60.BorderColor = System.Drawing.Color.Transparent
        Appearance60.FontData.Name = "Verdana"
        Me.cmbRecintos.DisplayLayout.Override.CellAppearance = Appearance60
        Appearance61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance61.ImageBackground = CType(resources.GetObject("Appearance64.ImageBackground"), System.Drawing.Image)
        Appearance61.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance61.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.CellButtonAppearance = Appearance61
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbRecintos.DisplayLayout.Override.FilterCellAppearance = Appearance62
        Appearance63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance63.ImageBackground = CType(resources.GetObject("Appearance66.ImageBackground"), System.Drawing.Image)
        Appearance63.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbRecintos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance64.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmbRecintos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance64
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance65.FontData.BoldAsString = "True"
        Appearance65.FontData.Name = "Trebuchet MS"
        Appearance65.FontData.SizeInPoints = 10.0!
        Appearance65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance65.ImageBackground = CType(resources.GetObject("Appearance68.ImageBackground"), System.Drawing.Image)
        Appearance65.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance65.TextHAlignAsString = "Left"
        Appearance65.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmbRecintos.DisplayLayout.Override.HeaderAppearance = Appearance65
        Me.cmbRecintos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance66.BorderColor = System.Drawing.Color.Transparent
        Me.cmbRecintos.DisplayLayout.Override.RowAppearance = Appearance66
        Appearance68.BackColor = System.Drawing.Color.White
        Me.cmbRecintos.DisplayLayout.Override.RowSelectorAppearance = Appearance68
        Appearance69.BorderColor = System.Drawing.Color.Transparent
        Appearance69.ForeColor = System.Drawing.Color.Black
        Me.cmbRecintos.DisplayLayout.Override.SelectedCellAppearance = Appearance69
        Appearance70.BorderColor = System.Drawing.Color.Transparent
        Appearance70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance70.ImageBackground = CType(resources.GetObject("Appearance72.ImageBackground"), System.Drawing.Image)
        Appearance70.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance70.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbRecintos.DisplayLayout.Override.SelectedRowAppearance = Appearance70
        Appearance71.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance71.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook.Appearance = Appearance71
        Appearance72.ImageBackground = CType(resources.GetObject("Appearance74.ImageBackground"), System.Drawing.Image)
        Appearance72.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook.AppearanceHorizontal = Appearance72
        Appearance73.ImageBackground = CType(resources.GetObject("Appearance75.ImageBackground"), System.Drawing.Image)
        Appearance73.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance73.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook.AppearanceVertical = Appearance73
        Appearance74.ImageBackground = CType(resources.GetObject("Appearance76.ImageBackground"), System.Drawing.Image)
        Appearance74.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook.TrackAppearanceHorizontal = Appearance74
        Appearance75.ImageBackground = CType(resources.GetObject("Appearance77.ImageBackground"), System.Drawing.Image)
        Appearance75.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance75.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook.TrackAppearanceVertical = Appearance75
        Me.cmbRecintos.DisplayLayout.ScrollBarLook = ScrollBarLook
        Me.cmbRecintos.DisplayMember = "RAZONSOCIAL"
        Me.cmbRecintos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbRecintos.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cmbRecintos.Enabled = False
        Me.cmbRecintos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbRecintos.Location = New System.Drawing.Point(119, 48)
        Me.cmbRecintos.Name = "cmbRecintos"
        Me.cmbRecintos.Size = New System.Drawing.Size(284, 22)
        Me.cmbRecintos.TabIndex = 2
        Me.cmbRecintos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbRecintos.ValueMember = "NID"
        '
        'ARCHIVOSBindingSource
        '
        Me.ARCHIVOSBindingSource.DataMember = "ARCHIVOS"
        Me.ARCHIVOSBindingSource.DataSource = Me.DS_Auxiliar
        '
        'RECINTOSBindingSource
        '
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.RECINTOSBindingSource.DataSource = Me.DS_Auxiliar
        '
        'documentoAduanaMultEtiquetados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(985, 515)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.UcArchivos1)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Controls.Add(Me.grpDetalle)
        Me.Name = "documentoAduanaMultEtiquetados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Solicitud de Etiquetados"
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
        CType(Me.fechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNormaCampo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNorma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRetencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSello, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContenedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescMerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Archivos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tipoUnidadesBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecintos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
