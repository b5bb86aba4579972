<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuquesProgramacion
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnBuscar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.lblReporte = New Infragistics.Win.Misc.UltraLabel
        Me.cmbReporte = New System.Windows.Forms.ComboBox
        Me.tabBuques = New System.Windows.Forms.TabControl
        Me.tabProgramados = New System.Windows.Forms.TabPage
        Me.tabAtracados = New System.Windows.Forms.TabPage
        Me.tabFondeados = New System.Windows.Forms.TabPage
        Me.gridProgramados = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.gridAtracados = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.gridFondeados = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DS_Fondeados = New VALMELIX.DS_Fondeados
        Me.PROGRAMADOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ATRACADOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FONDEADOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.tabBuques.SuspendLayout()
        Me.tabProgramados.SuspendLayout()
        Me.tabAtracados.SuspendLayout()
        Me.tabFondeados.SuspendLayout()
        CType(Me.gridProgramados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridAtracados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridFondeados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Fondeados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBarraDeBotones
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance1
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.HeaderLine
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnBuscar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.lblReporte)
        Me.grpBarraDeBotones.Controls.Add(Me.cmbReporte)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(860, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnBuscar
        '
        Me.tlbarBtnBuscar.Location = New System.Drawing.Point(4, 6)
        Me.tlbarBtnBuscar.Name = "tlbarBtnBuscar"
        Me.tlbarBtnBuscar.Size = New System.Drawing.Size(90, 32)
        Me.tlbarBtnBuscar.TabIndex = 0
        Me.tlbarBtnBuscar.Text = "Actualizar"
        '
        'tlbarBtnImpresion
        '
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(100, 6)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(90, 32)
        Me.tlbarBtnImpresion.TabIndex = 1
        Me.tlbarBtnImpresion.Text = "Imprimir"
        '
        'lblReporte
        '
        Me.lblReporte.Location = New System.Drawing.Point(200, 15)
        Me.lblReporte.Name = "lblReporte"
        Me.lblReporte.Size = New System.Drawing.Size(55, 18)
        Me.lblReporte.TabIndex = 2
        Me.lblReporte.Text = "Reporte:"
        '
        'cmbReporte
        '
        Me.cmbReporte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReporte.Items.AddRange(New Object() {"Buques programados", "Buques atracados", "Buques fondeados", "Programados y fondeados", "Disponibilidad de muelles"})
        Me.cmbReporte.Location = New System.Drawing.Point(258, 12)
        Me.cmbReporte.Name = "cmbReporte"
        Me.cmbReporte.Size = New System.Drawing.Size(200, 21)
        Me.cmbReporte.TabIndex = 3
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(470, 6)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.tlbarBtnCerrar.TabIndex = 4
        Me.tlbarBtnCerrar.Text = "Cerrar"
        '
        'tabBuques
        '
        Me.tabBuques.Controls.Add(Me.tabProgramados)
        Me.tabBuques.Controls.Add(Me.tabAtracados)
        Me.tabBuques.Controls.Add(Me.tabFondeados)
        Me.tabBuques.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBuques.Location = New System.Drawing.Point(0, 44)
        Me.tabBuques.Name = "tabBuques"
        Me.tabBuques.SelectedIndex = 0
        Me.tabBuques.Size = New System.Drawing.Size(860, 416)
        Me.tabBuques.TabIndex = 1
        '
        'tabProgramados
        '
        Me.tabProgramados.Controls.Add(Me.gridProgramados)
        Me.tabProgramados.Name = "tabProgramados"
        Me.tabProgramados.Text = "Programados"
        '
        'tabAtracados
        '
        Me.tabAtracados.Controls.Add(Me.gridAtracados)
        Me.tabAtracados.Name = "tabAtracados"
        Me.tabAtracados.Text = "Atracados"
        '
        'tabFondeados
        '
        Me.tabFondeados.Controls.Add(Me.gridFondeados)
        Me.tabFondeados.Name = "tabFondeados"
        Me.tabFondeados.Text = "Fondeados"
        '
        'PROGRAMADOSBindingSource
        '
        Me.PROGRAMADOSBindingSource.DataMember = "PROGRAMADOS"
        Me.PROGRAMADOSBindingSource.DataSource = Me.DS_Fondeados
        '
        'ATRACADOSBindingSource
        '
        Me.ATRACADOSBindingSource.DataMember = "ATRACADOS"
        Me.ATRACADOSBindingSource.DataSource = Me.DS_Fondeados
        '
        'FONDEADOSBindingSource
        '
        Me.FONDEADOSBindingSource.DataMember = "FONDEADOS"
        Me.FONDEADOSBindingSource.DataSource = Me.DS_Fondeados
        '
        'gridProgramados
        '
        Me.gridProgramados.DataSource = Me.PROGRAMADOSBindingSource
        Me.gridProgramados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridProgramados.Name = "gridProgramados"
        Me.gridProgramados.TabIndex = 0
        '
        'gridAtracados
        '
        Me.gridAtracados.DataSource = Me.ATRACADOSBindingSource
        Me.gridAtracados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridAtracados.Name = "gridAtracados"
        Me.gridAtracados.TabIndex = 0
        '
        'gridFondeados
        '
        Me.gridFondeados.DataSource = Me.FONDEADOSBindingSource
        Me.gridFondeados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridFondeados.Name = "gridFondeados"
        Me.gridFondeados.TabIndex = 0
        '
        'DS_Fondeados
        '
        Me.DS_Fondeados.DataSetName = "DS_Fondeados"
        Me.DS_Fondeados.EnforceConstraints = False
        '
        'BuquesProgramacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 460)
        Me.Controls.Add(Me.tabBuques)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Name = "BuquesProgramacion"
        Me.Text = "Programación de Buques"
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.tabBuques.ResumeLayout(False)
        Me.tabProgramados.ResumeLayout(False)
        Me.tabAtracados.ResumeLayout(False)
        Me.tabFondeados.ResumeLayout(False)
        CType(Me.gridProgramados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridAtracados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridFondeados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Fondeados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnBuscar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblReporte As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbReporte As System.Windows.Forms.ComboBox
    Friend WithEvents tabBuques As System.Windows.Forms.TabControl
    Friend WithEvents tabProgramados As System.Windows.Forms.TabPage
    Friend WithEvents tabAtracados As System.Windows.Forms.TabPage
    Friend WithEvents tabFondeados As System.Windows.Forms.TabPage
    Friend WithEvents gridProgramados As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents gridAtracados As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents gridFondeados As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DS_Fondeados As VALMELIX.DS_Fondeados
    Friend WithEvents PROGRAMADOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ATRACADOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FONDEADOSBindingSource As System.Windows.Forms.BindingSource
End Class
