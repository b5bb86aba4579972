<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuquesOperacionDetalle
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

    ' One row of a vessel operation report. The fields of every kind of row sit on the same form;
    ' Init2 shows those of the kind asked for (organizaCaptura).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.grpCuerpo1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblEquipo = New Infragistics.Win.Misc.UltraLabel
        Me.txtIdEquipo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtEquipo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarEquipo = New Infragistics.Win.Misc.UltraButton
        Me.lblCantidadEq = New Infragistics.Win.Misc.UltraLabel
        Me.txtCantidadEq = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblVia = New Infragistics.Win.Misc.UltraLabel
        Me.cmbVia = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblCantidad = New Infragistics.Win.Misc.UltraLabel
        Me.txtCantidad = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblPeso = New Infragistics.Win.Misc.UltraLabel
        Me.txtPeso = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblProducto = New Infragistics.Win.Misc.UltraLabel
        Me.txtIdProducto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtProducto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarProducto = New Infragistics.Win.Misc.UltraButton
        Me.lblEmbalaje = New Infragistics.Win.Misc.UltraLabel
        Me.txtIdEmbalaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtEmbalaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarEmbalaje = New Infragistics.Win.Misc.UltraButton
        Me.lblCapacidad = New Infragistics.Win.Misc.UltraLabel
        Me.cmbCapacidad = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel
        Me.cmbEstado = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblMarca = New Infragistics.Win.Misc.UltraLabel
        Me.txtIdMarca = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtMarca = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarMarca = New Infragistics.Win.Misc.UltraButton
        Me.lblModelo = New Infragistics.Win.Misc.UltraLabel
        Me.txtModelo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarModelo = New Infragistics.Win.Misc.UltraButton
        Me.lblDemora = New Infragistics.Win.Misc.UltraLabel
        Me.txtIdDemora = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtDemora = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarDemora = New Infragistics.Win.Misc.UltraButton
        Me.lblSuceso = New Infragistics.Win.Misc.UltraLabel
        Me.txtIdSuceso = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtSuceso = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarSuceso = New Infragistics.Win.Misc.UltraButton
        Me.lblTiempo = New Infragistics.Win.Misc.UltraLabel
        Me.txtTiempo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(392, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnGrabar
        '
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(4, 6)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(90, 32)
        Me.tlbarBtnGrabar.TabIndex = 0
        Me.tlbarBtnGrabar.Text = "Agregar"
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(100, 6)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.tlbarBtnCerrar.TabIndex = 1
        Me.tlbarBtnCerrar.Text = "Cerrar"
        '
        'grpCuerpo1
        '
        Me.grpCuerpo1.Controls.Add(Me.lblEquipo)
        Me.grpCuerpo1.Controls.Add(Me.txtIdEquipo)
        Me.grpCuerpo1.Controls.Add(Me.txtEquipo)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarEquipo)
        Me.grpCuerpo1.Controls.Add(Me.lblCantidadEq)
        Me.grpCuerpo1.Controls.Add(Me.txtCantidadEq)
        Me.grpCuerpo1.Controls.Add(Me.lblVia)
        Me.grpCuerpo1.Controls.Add(Me.cmbVia)
        Me.grpCuerpo1.Controls.Add(Me.lblCantidad)
        Me.grpCuerpo1.Controls.Add(Me.txtCantidad)
        Me.grpCuerpo1.Controls.Add(Me.lblPeso)
        Me.grpCuerpo1.Controls.Add(Me.txtPeso)
        Me.grpCuerpo1.Controls.Add(Me.lblProducto)
        Me.grpCuerpo1.Controls.Add(Me.txtIdProducto)
        Me.grpCuerpo1.Controls.Add(Me.txtProducto)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarProducto)
        Me.grpCuerpo1.Controls.Add(Me.lblEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.txtIdEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.txtEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.lblCapacidad)
        Me.grpCuerpo1.Controls.Add(Me.cmbCapacidad)
        Me.grpCuerpo1.Controls.Add(Me.lblEstado)
        Me.grpCuerpo1.Controls.Add(Me.cmbEstado)
        Me.grpCuerpo1.Controls.Add(Me.lblMarca)
        Me.grpCuerpo1.Controls.Add(Me.txtIdMarca)
        Me.grpCuerpo1.Controls.Add(Me.txtMarca)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarMarca)
        Me.grpCuerpo1.Controls.Add(Me.lblModelo)
        Me.grpCuerpo1.Controls.Add(Me.txtModelo)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarModelo)
        Me.grpCuerpo1.Controls.Add(Me.lblDemora)
        Me.grpCuerpo1.Controls.Add(Me.txtIdDemora)
        Me.grpCuerpo1.Controls.Add(Me.txtDemora)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarDemora)
        Me.grpCuerpo1.Controls.Add(Me.lblSuceso)
        Me.grpCuerpo1.Controls.Add(Me.txtIdSuceso)
        Me.grpCuerpo1.Controls.Add(Me.txtSuceso)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarSuceso)
        Me.grpCuerpo1.Controls.Add(Me.lblTiempo)
        Me.grpCuerpo1.Controls.Add(Me.txtTiempo)
        Me.grpCuerpo1.Location = New System.Drawing.Point(4, 50)
        Me.grpCuerpo1.Name = "grpCuerpo1"
        Me.grpCuerpo1.Size = New System.Drawing.Size(384, 222)
        Me.grpCuerpo1.TabIndex = 1
        '
        'lblEquipo
        '
        Me.lblEquipo.Location = New System.Drawing.Point(12, 28)
        Me.lblEquipo.Name = "lblEquipo"
        Me.lblEquipo.Size = New System.Drawing.Size(90, 18)
        Me.lblEquipo.TabIndex = 0
        Me.lblEquipo.Text = "Equipo"
        '
        'txtIdEquipo
        '
        Me.txtIdEquipo.Location = New System.Drawing.Point(105, 25)
        Me.txtIdEquipo.Name = "txtIdEquipo"
        Me.txtIdEquipo.Size = New System.Drawing.Size(40, 21)
        Me.txtIdEquipo.TabIndex = 1
        '
        'txtEquipo
        '
        Me.txtEquipo.Location = New System.Drawing.Point(148, 25)
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.Size = New System.Drawing.Size(200, 21)
        Me.txtEquipo.TabIndex = 2
        Me.txtEquipo.ReadOnly = True
        '
        'btnBuscarEquipo
        '
        Me.btnBuscarEquipo.Location = New System.Drawing.Point(352, 24)
        Me.btnBuscarEquipo.Name = "btnBuscarEquipo"
        Me.btnBuscarEquipo.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarEquipo.TabIndex = 3
        Me.btnBuscarEquipo.Text = "..."
        '
        'lblCantidadEq
        '
        Me.lblCantidadEq.Location = New System.Drawing.Point(12, 55)
        Me.lblCantidadEq.Name = "lblCantidadEq"
        Me.lblCantidadEq.Size = New System.Drawing.Size(90, 18)
        Me.lblCantidadEq.TabIndex = 4
        Me.lblCantidadEq.Text = "Cant. equipo"
        '
        'txtCantidadEq
        '
        Me.txtCantidadEq.Location = New System.Drawing.Point(105, 52)
        Me.txtCantidadEq.Name = "txtCantidadEq"
        Me.txtCantidadEq.Size = New System.Drawing.Size(80, 21)
        Me.txtCantidadEq.TabIndex = 5
        Me.txtCantidadEq.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        '
        'lblVia
        '
        Me.lblVia.Location = New System.Drawing.Point(12, 82)
        Me.lblVia.Name = "lblVia"
        Me.lblVia.Size = New System.Drawing.Size(90, 18)
        Me.lblVia.TabIndex = 6
        Me.lblVia.Text = "Vía"
        '
        'cmbVia
        '
        Me.cmbVia.Location = New System.Drawing.Point(105, 79)
        Me.cmbVia.Name = "cmbVia"
        Me.cmbVia.Size = New System.Drawing.Size(150, 21)
        Me.cmbVia.TabIndex = 7
        Me.cmbVia.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.cmbVia.Items.Add("B", "Buque")
        Me.cmbVia.Items.Add("C", "Camión")
        Me.cmbVia.Items.Add("F", "Ferrocarril")
        '
        'lblCantidad
        '
        Me.lblCantidad.Location = New System.Drawing.Point(12, 109)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(90, 18)
        Me.lblCantidad.TabIndex = 8
        Me.lblCantidad.Text = "Cantidad"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(105, 106)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(80, 21)
        Me.txtCantidad.TabIndex = 9
        Me.txtCantidad.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        '
        'lblPeso
        '
        Me.lblPeso.Location = New System.Drawing.Point(12, 136)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(90, 18)
        Me.lblPeso.TabIndex = 10
        Me.lblPeso.Text = "Toneladas"
        '
        'txtPeso
        '
        Me.txtPeso.Location = New System.Drawing.Point(105, 133)
        Me.txtPeso.Name = "txtPeso"
        Me.txtPeso.Size = New System.Drawing.Size(80, 21)
        Me.txtPeso.TabIndex = 11
        Me.txtPeso.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(12, 163)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(90, 18)
        Me.lblProducto.TabIndex = 12
        Me.lblProducto.Text = "Producto"
        '
        'txtIdProducto
        '
        Me.txtIdProducto.Location = New System.Drawing.Point(105, 160)
        Me.txtIdProducto.Name = "txtIdProducto"
        Me.txtIdProducto.Size = New System.Drawing.Size(40, 21)
        Me.txtIdProducto.TabIndex = 13
        '
        'txtProducto
        '
        Me.txtProducto.Location = New System.Drawing.Point(148, 160)
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Size = New System.Drawing.Size(200, 21)
        Me.txtProducto.TabIndex = 14
        Me.txtProducto.ReadOnly = True
        '
        'btnBuscarProducto
        '
        Me.btnBuscarProducto.Location = New System.Drawing.Point(352, 159)
        Me.btnBuscarProducto.Name = "btnBuscarProducto"
        Me.btnBuscarProducto.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarProducto.TabIndex = 15
        Me.btnBuscarProducto.Text = "..."
        '
        'lblEmbalaje
        '
        Me.lblEmbalaje.Location = New System.Drawing.Point(12, 190)
        Me.lblEmbalaje.Name = "lblEmbalaje"
        Me.lblEmbalaje.Size = New System.Drawing.Size(90, 18)
        Me.lblEmbalaje.TabIndex = 16
        Me.lblEmbalaje.Text = "Embalaje"
        '
        'txtIdEmbalaje
        '
        Me.txtIdEmbalaje.Location = New System.Drawing.Point(105, 187)
        Me.txtIdEmbalaje.Name = "txtIdEmbalaje"
        Me.txtIdEmbalaje.Size = New System.Drawing.Size(40, 21)
        Me.txtIdEmbalaje.TabIndex = 17
        '
        'txtEmbalaje
        '
        Me.txtEmbalaje.Location = New System.Drawing.Point(148, 187)
        Me.txtEmbalaje.Name = "txtEmbalaje"
        Me.txtEmbalaje.Size = New System.Drawing.Size(200, 21)
        Me.txtEmbalaje.TabIndex = 18
        Me.txtEmbalaje.ReadOnly = True
        '
        'btnBuscarEmbalaje
        '
        Me.btnBuscarEmbalaje.Location = New System.Drawing.Point(352, 186)
        Me.btnBuscarEmbalaje.Name = "btnBuscarEmbalaje"
        Me.btnBuscarEmbalaje.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarEmbalaje.TabIndex = 19
        Me.btnBuscarEmbalaje.Text = "..."
        '
        'lblCapacidad
        '
        Me.lblCapacidad.Location = New System.Drawing.Point(12, 163)
        Me.lblCapacidad.Name = "lblCapacidad"
        Me.lblCapacidad.Size = New System.Drawing.Size(90, 18)
        Me.lblCapacidad.TabIndex = 20
        Me.lblCapacidad.Text = "Capacidad"
        '
        'cmbCapacidad
        '
        Me.cmbCapacidad.Location = New System.Drawing.Point(105, 160)
        Me.cmbCapacidad.Name = "cmbCapacidad"
        Me.cmbCapacidad.Size = New System.Drawing.Size(80, 21)
        Me.cmbCapacidad.TabIndex = 21
        Me.cmbCapacidad.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.cmbCapacidad.Items.Add("20", "20")
        Me.cmbCapacidad.Items.Add("40", "40")
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(12, 190)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(90, 18)
        Me.lblEstado.TabIndex = 22
        Me.lblEstado.Text = "Estado"
        '
        'cmbEstado
        '
        Me.cmbEstado.Location = New System.Drawing.Point(105, 187)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Size = New System.Drawing.Size(150, 21)
        Me.cmbEstado.TabIndex = 23
        Me.cmbEstado.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.cmbEstado.Items.Add("L", "Lleno")
        Me.cmbEstado.Items.Add("V", "Vacío")
        '
        'lblMarca
        '
        Me.lblMarca.Location = New System.Drawing.Point(12, 163)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Size = New System.Drawing.Size(90, 18)
        Me.lblMarca.TabIndex = 24
        Me.lblMarca.Text = "Marca"
        '
        'txtIdMarca
        '
        Me.txtIdMarca.Location = New System.Drawing.Point(105, 160)
        Me.txtIdMarca.Name = "txtIdMarca"
        Me.txtIdMarca.Size = New System.Drawing.Size(40, 21)
        Me.txtIdMarca.TabIndex = 25
        '
        'txtMarca
        '
        Me.txtMarca.Location = New System.Drawing.Point(148, 160)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(200, 21)
        Me.txtMarca.TabIndex = 26
        Me.txtMarca.ReadOnly = True
        '
        'btnBuscarMarca
        '
        Me.btnBuscarMarca.Location = New System.Drawing.Point(352, 159)
        Me.btnBuscarMarca.Name = "btnBuscarMarca"
        Me.btnBuscarMarca.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarMarca.TabIndex = 27
        Me.btnBuscarMarca.Text = "..."
        '
        'lblModelo
        '
        Me.lblModelo.Location = New System.Drawing.Point(12, 190)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Size = New System.Drawing.Size(90, 18)
        Me.lblModelo.TabIndex = 28
        Me.lblModelo.Text = "Modelo"
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(105, 187)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(243, 21)
        Me.txtModelo.TabIndex = 29
        '
        'btnBuscarModelo
        '
        Me.btnBuscarModelo.Location = New System.Drawing.Point(352, 186)
        Me.btnBuscarModelo.Name = "btnBuscarModelo"
        Me.btnBuscarModelo.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarModelo.TabIndex = 30
        Me.btnBuscarModelo.Text = "..."
        '
        'lblDemora
        '
        Me.lblDemora.Location = New System.Drawing.Point(12, 28)
        Me.lblDemora.Name = "lblDemora"
        Me.lblDemora.Size = New System.Drawing.Size(90, 18)
        Me.lblDemora.TabIndex = 31
        Me.lblDemora.Text = "Demora"
        '
        'txtIdDemora
        '
        Me.txtIdDemora.Location = New System.Drawing.Point(105, 25)
        Me.txtIdDemora.Name = "txtIdDemora"
        Me.txtIdDemora.Size = New System.Drawing.Size(40, 21)
        Me.txtIdDemora.TabIndex = 32
        '
        'txtDemora
        '
        Me.txtDemora.Location = New System.Drawing.Point(148, 25)
        Me.txtDemora.Name = "txtDemora"
        Me.txtDemora.Size = New System.Drawing.Size(200, 21)
        Me.txtDemora.TabIndex = 33
        Me.txtDemora.ReadOnly = True
        '
        'btnBuscarDemora
        '
        Me.btnBuscarDemora.Location = New System.Drawing.Point(352, 24)
        Me.btnBuscarDemora.Name = "btnBuscarDemora"
        Me.btnBuscarDemora.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarDemora.TabIndex = 34
        Me.btnBuscarDemora.Text = "..."
        '
        'lblSuceso
        '
        Me.lblSuceso.Location = New System.Drawing.Point(12, 55)
        Me.lblSuceso.Name = "lblSuceso"
        Me.lblSuceso.Size = New System.Drawing.Size(90, 18)
        Me.lblSuceso.TabIndex = 35
        Me.lblSuceso.Text = "Suceso"
        '
        'txtIdSuceso
        '
        Me.txtIdSuceso.Location = New System.Drawing.Point(105, 52)
        Me.txtIdSuceso.Name = "txtIdSuceso"
        Me.txtIdSuceso.Size = New System.Drawing.Size(40, 21)
        Me.txtIdSuceso.TabIndex = 36
        '
        'txtSuceso
        '
        Me.txtSuceso.Location = New System.Drawing.Point(148, 52)
        Me.txtSuceso.Name = "txtSuceso"
        Me.txtSuceso.Size = New System.Drawing.Size(200, 21)
        Me.txtSuceso.TabIndex = 37
        Me.txtSuceso.ReadOnly = True
        '
        'btnBuscarSuceso
        '
        Me.btnBuscarSuceso.Location = New System.Drawing.Point(352, 51)
        Me.btnBuscarSuceso.Name = "btnBuscarSuceso"
        Me.btnBuscarSuceso.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarSuceso.TabIndex = 38
        Me.btnBuscarSuceso.Text = "..."
        '
        'lblTiempo
        '
        Me.lblTiempo.Location = New System.Drawing.Point(12, 82)
        Me.lblTiempo.Name = "lblTiempo"
        Me.lblTiempo.Size = New System.Drawing.Size(90, 18)
        Me.lblTiempo.TabIndex = 39
        Me.lblTiempo.Text = "Tiempo (hrs)"
        '
        'txtTiempo
        '
        Me.txtTiempo.Location = New System.Drawing.Point(105, 79)
        Me.txtTiempo.Name = "txtTiempo"
        Me.txtTiempo.Size = New System.Drawing.Size(80, 21)
        Me.txtTiempo.TabIndex = 40
        Me.txtTiempo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        '
        'BuquesOperacionDetalle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 278)
        Me.Controls.Add(Me.grpCuerpo1)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BuquesOperacionDetalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detalle de Operación"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grpCuerpo1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lblEquipo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIdEquipo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtEquipo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarEquipo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblCantidadEq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCantidadEq As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblVia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbVia As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblCantidad As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCantidad As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPeso As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPeso As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblProducto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIdProducto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtProducto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarProducto As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblEmbalaje As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIdEmbalaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtEmbalaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarEmbalaje As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblCapacidad As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbCapacidad As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblEstado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbEstado As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblMarca As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIdMarca As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtMarca As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarMarca As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblModelo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtModelo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarModelo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblDemora As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIdDemora As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtDemora As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarDemora As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblSuceso As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIdSuceso As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSuceso As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarSuceso As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblTiempo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTiempo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
End Class
