Partial Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblNombrePuertoDestino
        '
        Me.lblNombrePuertoDestino.Location = New System.Drawing.Point(195, 18)
        Me.lblNombrePuertoDestino.Name = "lblNombrePuertoDestino"
        Me.lblNombrePuertoDestino.Size = New System.Drawing.Size(293, 17)
        Me.lblNombrePuertoDestino.TabIndex = 124
        Me.lblNombrePuertoDestino.Text = "PUERTO DESTINO"
        '
        'txtPuertoDescarga
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Beige
        Appearance16.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtPuertoDescarga.Appearance = Appearance16
        Me.txtPuertoDescarga.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPuertoDescarga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPuertoDescarga.Enabled = False
        Me.txtPuertoDescarga.Location = New System.Drawing.Point(114, 36)
        Me.txtPuertoDescarga.Name = "txtPuertoDescarga"
        Me.txtPuertoDescarga.Size = New System.Drawing.Size(52, 21)
        Me.txtPuertoDescarga.TabIndex = 2
        Me.txtPuertoDescarga.Tag = "REQUERIDO"
        Me.txtPuertoDescarga.Text = "PTO DESCARGA"
        '
        'txtPuertoDestino
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Beige
        Appearance20.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtPuertoDestino.Appearance = Appearance20
        Me.txtPuertoDestino.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPuertoDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPuertoDestino.Enabled = False
        Me.txtPuertoDestino.Location = New System.Drawing.Point(114, 14)
        Me.txtPuertoDestino.Name = "txtPuertoDestino"
        Me.txtPuertoDestino.Size = New System.Drawing.Size(52, 21)
        Me.txtPuertoDestino.TabIndex = 0
        Me.txtPuertoDestino.Tag = "REQUERIDO"
        Me.txtPuertoDestino.Text = "PTO DESTINO"
        '
        'grpCuerpoCliente
        '
        Me.grpCuerpoCliente.Controls.Add(Me.txtDireccion)
        Me.grpCuerpoCliente.Controls.Add(Me.lblCiudadCP)
        Me.grpCuerpoCliente.Controls.Add(Me.lblDireccion)
        Me.grpCuerpoCliente.Controls.Add(Me.lblCliente)
        Me.grpCuerpoCliente.Controls.Add(Me.txtCp)
        Me.grpCuerpoCliente.Controls.Add(Me.txtCiudad)
        Me.grpCuerpoCliente.Controls.Add(Me.txtNombreCliente)
        Me.grpCuerpoCliente.Controls.Add(Me.btnBuscarCliente)
        Me.grpCuerpoCliente.Controls.Add(Me.txtRfcCliente)
        Me.grpCuerpoCliente.Location = New System.Drawing.Point(4, 329)
        Me.grpCuerpoCliente.Name = "grpCuerpoCliente"
        Me.grpCuerpoCliente.Size = New System.Drawing.Size(516, 93)
        Me.grpCuerpoCliente.TabIndex = 5
        Me.grpCuerpoCliente.Text = "Información del Importador/Exportador"
        Me.grpCuerpoCliente.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'lblCiudadCP
        '
        Me.lblCiudadCP.BackColor = System.Drawing.Color.Transparent
        Me.lblCiudadCP.Location = New System.Drawing.Point(18, 65)
        Me.lblCiudadCP.Name = "lblCiudadCP"
        Me.lblCiudadCP.Size = New System.Drawing.Size(83, 14)
        Me.lblCiudadCP.TabIndex = 82
        Me.lblCiudadCP.Text = "Ciudad / CP"
        '
        'lblDireccion
        '
        Me.lblDireccion.BackColor = System.Drawing.Color.Transparent
        Me.lblDireccion.Location = New System.Drawing.Point(18, 43)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(83, 14)
        Me.lblDireccion.TabIndex = 81
        Me.lblDireccion.Text = "Dirección"
        '
        'lblCliente
        '
        Me.lblCliente.BackColor = System.Drawing.Color.Transparent
        Me.lblCliente.Location = New System.Drawing.Point(18, 20)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(83, 14)
        Me.lblCliente.TabIndex = 80
        Me.lblCliente.Text = "RFC/Nombre"
        '
        'btnBuscarCliente
        '
        Me.btnBuscarCliente.Location = New System.Drawing.Point(210, 15)
        Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.btnBuscarCliente.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarCliente.TabIndex = 2
        Me.btnBuscarCliente.Text = "?"
        '
        'grpCuerpoMercancia
        '
        Me.grpCuerpoMercancia.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabMercancia)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabTransferencia)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabContenedores)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabVehiculos)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabAlmacen)
        Me.grpCuerpoMercancia.Controls.Add(Me.UltraTabPageControl1)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabRectificaciones)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabResponsable)
        Me.grpCuerpoMercancia.Controls.Add(Me.utabVehiculosDuplicados)
        Me.grpCuerpoMercancia.Location = New System.Drawing.Point(4, 487)
        Me.grpCuerpoMercancia.Name = "grpCuerpoMercancia"
        Me.grpCuerpoMercancia.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.grpCuerpoMercancia.Size = New System.Drawing.Size(518, 187)
        Me.grpCuerpoMercancia.TabIndex = 7
        UltraTab12.TabPage = Me.utabMercancia
        UltraTab12.Text = "Carga"
        UltraTab13.TabPage = Me.utabContenedores
        UltraTab13.Text = "Contenedores"
        UltraTab13.Visible = False
        UltraTab14.TabPage = Me.utabVehiculos
        UltraTab14.Text = "Vehiculos"
        UltraTab14.Visible = False
        UltraTab15.TabPage = Me.utabTransferencia
        UltraTab15.Text = "Transferencia"
        UltraTab15.Visible = False
        UltraTab16.TabPage = Me.utabResponsable
        UltraTab16.Text = "Datos de Responsable"
        UltraTab17.TabPage = Me.utabAlmacen
        UltraTab17.Text = "Almacen"
        UltraTab17.Visible = False
        UltraTab18.TabPage = Me.UltraTabPageControl1
        UltraTab18.Text = "Datos del Transporte"
        UltraTab19.TabPage = Me.utabRectificaciones
        UltraTab19.Text = "Rectificaciones"
        UltraTab19.Visible = False
        UltraTab20.TabPage = Me.utabVehiculosDuplicados
        UltraTab20.Text = "Vehiculos Duplicados"
        UltraTab20.Visible = False
        Me.grpCuerpoMercancia.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab12, UltraTab13, UltraTab14, UltraTab15, UltraTab16, UltraTab17, UltraTab18, UltraTab19, UltraTab20})
        Me.grpCuerpoMercancia.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(516, 164)
        '
        'grpCuerpoOpciones
        '
        Me.grpCuerpoOpciones.Controls.Add(Me.lblUltimaActualizacion)
        Me.grpCuerpoOpciones.Controls.Add(Me.btnSolicitudesFrecuentes)
        Me.grpCuerpoOpciones.Controls.Add(Me.chkAbrirPlantilla)
        Me.grpCuerpoOpciones.Controls.Add(Me.chkGuardarPlantilla)
        Me.grpCuerpoOpciones.Controls.Add(Me.cmbTipoDeManiobra)
        Me.grpCuerpoOpciones.Controls.Add(Me.lblTipoDeManiobra)
        Me.grpCuerpoOpciones.Controls.Add(Me.btnBuscarArticulo)
        Me.grpCuerpoOpciones.Controls.Add(Me.lblNombreTipoDeArticulo)
        Me.grpCuerpoOpciones.Controls.Add(Me.txtTipoDeArticulo)
        Me.grpCuerpoOpciones.Controls.Add(Me.lblEta)
        Me.grpCuerpoOpciones.Controls.Add(Me.lblViaje)
        Me.grpCuerpoOpciones.Controls.Add(Me.lblBuque)
        Me.grpCuerpoOpciones.Controls.Add(Me.lblNombreDelBuque)
        Me.grpCuerpoOpciones.Controls.Add(Me.btnBuscarViajePorBuque)
        Me.grpCuerpoOpciones.Controls.Add(Me.btnBuscarBuque)
        Me.grpCuerpoOpciones.Controls.Add(Me.txtIdBuque)
        Me.grpCuerpoOpciones.Controls.Add(Me.txtViaje)
        Me.grpCuerpoOpciones.Controls.Add(Me.dtpFechaEstimadaArribo)
        Me.grpCuerpoOpciones.Controls.Add(Me.lblTipoDeArticulo)
        Me.grpCuerpoOpciones.Location = New System.Drawing.Point(4, 113)
        Me.grpCuerpoOpciones.Name = "grpCuerpoOpciones"
        Me.grpCuerpoOpciones.Size = New System.Drawing.Size(516, 100)
        Me.grpCuerpoOpciones.TabIndex = 2
        Me.grpCuerpoOpciones.Text = "Solicitud Múltiple"
        Me.grpCuerpoOpciones.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'btnSolicitudesFrecuentes
        '
        Me.btnSolicitudesFrecuentes.Location = New System.Drawing.Point(393, 76)
        Me.btnSolicitudesFrecuentes.Name = "btnSolicitudesFrecuentes"
        Me.btnSolicitudesFrecuentes.Size = New System.Drawing.Size(114, 21)
        Me.btnSolicitudesFrecuentes.TabIndex = 129
        Me.btnSolicitudesFrecuentes.Text = "Sol. Frencuentes"
        '
        'lblTipoDeManiobra
        '
        Me.lblTipoDeManiobra.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoDeManiobra.Location = New System.Drawing.Point(20, 32)
        Me.lblTipoDeManiobra.Name = "lblTipoDeManiobra"
        Me.lblTipoDeManiobra.Size = New System.Drawing.Size(50, 14)
        Me.lblTipoDeManiobra.TabIndex = 115
        Me.lblTipoDeManiobra.Text = "Tráfico"
        '
        'lblNombreTipoDeArticulo
        '
        Me.lblNombreTipoDeArticulo.BackColor = System.Drawing.Color.Transparent
        Me.lblNombreTipoDeArticulo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNombreTipoDeArticulo.Location = New System.Drawing.Point(347, 32)
        Me.lblNombreTipoDeArticulo.Name = "lblNombreTipoDeArticulo"
        Me.lblNombreTipoDeArticulo.Size = New System.Drawing.Size(114, 14)
        Me.lblNombreTipoDeArticulo.TabIndex = 113
        Me.lblNombreTipoDeArticulo.Text = "Articulo"
        '
        'txtTipoDeArticulo
        '
        Appearance48.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtTipoDeArticulo.Appearance = Appearance48
        Me.txtTipoDeArticulo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTipoDeArticulo.Enabled = False
        Me.txtTipoDeArticulo.Location = New System.Drawing.Point(322, 32)
        Me.txtTipoDeArticulo.Name = "txtTipoDeArticulo"
        Me.txtTipoDeArticulo.Size = New System.Drawing.Size(19, 21)
        Me.txtTipoDeArticulo.TabIndex = 7
        Me.txtTipoDeArticulo.Tag = "REQUERIDO"
        Me.txtTipoDeArticulo.Text = "Articulo"
        '
        'lblEta
        '
        Me.lblEta.BackColor = System.Drawing.Color.Transparent
        Me.lblEta.Location = New System.Drawing.Point(218, 80)
        Me.lblEta.Name = "lblEta"
        Me.lblEta.Size = New System.Drawing.Size(30, 14)
        Me.lblEta.TabIndex = 111
        Me.lblEta.Text = "ETA"
        '
        'lblViaje
        '
        Me.lblViaje.BackColor = System.Drawing.Color.Transparent
        Me.lblViaje.Location = New System.Drawing.Point(20, 76)
        Me.lblViaje.Name = "lblViaje"
        Me.lblViaje.Size = New System.Drawing.Size(83, 14)
        Me.lblViaje.TabIndex = 110
        Me.lblViaje.Text = "Viaje"
        '
        'lblBuque
        '
        Me.lblBuque.BackColor = System.Drawing.Color.Transparent
        Me.lblBuque.Location = New System.Drawing.Point(20, 55)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(83, 14)
        Me.lblBuque.TabIndex = 109
        Me.lblBuque.Text = "Buque"
        '
        'lblNombreDelBuque
        '
        Me.lblNombreDelBuque.BackColor = System.Drawing.Color.Transparent
        Me.lblNombreDelBuque.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNombreDelBuque.Location = New System.Drawing.Point(218, 55)
        Me.lblNombreDelBuque.Name = "lblNombreDelBuque"
        Me.lblNombreDelBuque.Size = New System.Drawing.Size(267, 14)
        Me.lblNombreDelBuque.TabIndex = 108
        Me.lblNombreDelBuque.Text = "NOMBRE DEL BUQUE"
        '
        'txtIdBuque
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Beige
        Appearance23.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtIdBuque.Appearance = Appearance23
        Me.txtIdBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdBuque.Enabled = False
        Me.txtIdBuque.Location = New System.Drawing.Point(109, 55)
        Me.txtIdBuque.MaxLength = 6
        Me.txtIdBuque.Name = "txtIdBuque"
        Me.txtIdBuque.Size = New System.Drawing.Size(70, 21)
        Me.txtIdBuque.TabIndex = 2
        Me.txtIdBuque.Tag = "REQUERIDO"
        Me.txtIdBuque.Text = "IdBuque"
        '
        'txtViaje
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Beige
        Appearance21.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtViaje.Appearance = Appearance21
        Me.txtViaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtViaje.Location = New System.Drawing.Point(109, 76)
        Me.txtViaje.MaxLength = 10
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.Size = New System.Drawing.Size(70, 21)
        Me.txtViaje.TabIndex = 4
        Me.txtViaje.Tag = "REQUERIDO"
        Me.txtViaje.Text = "Viaje"
        '
        'lblTipoDeArticulo
        '
        Me.lblTipoDeArticulo.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoDeArticulo.Location = New System.Drawing.Point(233, 32)
        Me.lblTipoDeArticulo.Name = "lblTipoDeArticulo"
        Me.lblTipoDeArticulo.Size = New System.Drawing.Size(83, 14)
        Me.lblTipoDeArticulo.TabIndex = 27
        Me.lblTipoDeArticulo.Text = "Tipo de Articulo"
        '
        'lblUltimaActualizacion
        '
        Me.lblUltimaActualizacion.BackColor = System.Drawing.Color.Transparent
        Me.lblUltimaActualizacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblUltimaActualizacion.Location = New System.Drawing.Point(166, 0)
        Me.lblUltimaActualizacion.Name = "lblUltimaActualizacion"
        Me.lblUltimaActualizacion.Size = New System.Drawing.Size(196, 14)
        Me.lblUltimaActualizacion.TabIndex = 111
        Me.lblUltimaActualizacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'documentoSolMultiple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(521, 675)
        Me.Controls.Add(Me.grpCuerpoOpciones)
        Me.Controls.Add(Me.grpCuerpoMercancia)
        Me.Controls.Add(Me.grpCuerpoCliente)
        Me.Controls.Add(Me.grpCuerpoPuertos)
        Me.Controls.Add(Me.grpCuerpoInfo)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Name = "documentoSolMultiple"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solicitud Múltiple de Mercancías"
        Me.utabMercancia.ResumeLayout(False)
        CType(Me.gridCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLECARGABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AuxDoctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabContenedores.ResumeLayout(False)
        CType(Me.gridContenedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLECONTENEDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabVehiculos.ResumeLayout(False)
        CType(Me.gridVehiculos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLEVEHICULOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabTransferencia.ResumeLayout(False)
        Me.utabTransferencia.PerformLayout()
        CType(Me.cmbRecintoDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecintoOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabResponsable.ResumeLayout(False)
        Me.utabResponsable.PerformLayout()
        CType(Me.txtNombreEmpAduanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDCEmpAduanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPatente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentanteResponsable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreResponsable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCResponsable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabAlmacen.ResumeLayout(False)
        Me.utabAlmacen.PerformLayout()
        CType(Me.gridMovAlmacenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLEALMACENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaProgramacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolioProgramacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.txtPlacas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroEconomico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroLicencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreChofer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineaTransportista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabRectificaciones.ResumeLayout(False)
        Me.utabRectificaciones.PerformLayout()
        CType(Me.gridRectificaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLERECTIFICABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaSolicitud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaRectificacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utabVehiculosDuplicados.ResumeLayout(False)
        CType(Me.gridVehiculosDuplicados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOLMULTIPLEVEHICULODUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.cmbRegimen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REGIMENESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBooking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRfcCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoDeManiobra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaEstimadaArribo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errorProviderDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoInfo.ResumeLayout(False)
        Me.grpCuerpoInfo.PerformLayout()
        CType(Me.txtConocimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFolio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolioEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoPuertos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoPuertos.ResumeLayout(False)
        Me.grpCuerpoPuertos.PerformLayout()
        CType(Me.txtPuertoDescarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuertoDestino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoCliente.ResumeLayout(False)
        Me.grpCuerpoCliente.PerformLayout()
        CType(Me.grpCuerpoMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoMercancia.ResumeLayout(False)
        CType(Me.grpCuerpoOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpoOpciones.ResumeLayout(False)
        Me.grpCuerpoOpciones.PerformLayout()
        CType(Me.txtTipoDeArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
