<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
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
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblcatalogos = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.TxtClave = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtusuario = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.BtnSalir = New Infragistics.Win.Misc.UltraButton
        Me.BtnEntrar = New Infragistics.Win.Misc.UltraButton
        Me.NAVIERABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Fondeados = New VALMELIX.DS_Fondeados
        Me.DSFondeadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSFondeadosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblRegistroDeUsuario = New System.Windows.Forms.Label
        Me.lblRecordarPassword = New System.Windows.Forms.Label
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.TxtClave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtusuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NAVIERABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Fondeados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSFondeadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSFondeadosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.lblcatalogos)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Controls.Add(Me.TxtClave)
        Me.UltraGroupBox1.Controls.Add(Me.txtusuario)
        Me.UltraGroupBox1.Controls.Add(Me.lblRecordarPassword)
        Me.UltraGroupBox1.Controls.Add(Me.lblRegistroDeUsuario)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(3, 10)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(251, 102)
        Me.UltraGroupBox1.TabIndex = 2
        Me.UltraGroupBox1.Text = "Acceso"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'lblcatalogos
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.ItalicAsString = "False"
        Appearance1.ForeColor = System.Drawing.Color.Maroon
        Me.lblcatalogos.Appearance = Appearance1
        Me.lblcatalogos.Location = New System.Drawing.Point(30, 74)
        Me.lblcatalogos.Name = "lblcatalogos"
        Me.lblcatalogos.Size = New System.Drawing.Size(215, 25)
        Me.lblcatalogos.TabIndex = 10
        Me.lblcatalogos.Text = "Cargando Catalogos de Trabajo....."
        Me.lblcatalogos.Visible = False
        '
        'UltraLabel2
        '
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(44, 54)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(41, 15)
        Me.UltraLabel2.TabIndex = 9
        Me.UltraLabel2.Text = "Clave:"
        '
        'UltraLabel1
        '
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = Appearance3
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(36, 25)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(52, 15)
        Me.UltraLabel1.TabIndex = 8
        Me.UltraLabel1.Text = "Usuario:"
        '
        'TxtClave
        '
        Me.TxtClave.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.TxtClave.Location = New System.Drawing.Point(91, 50)
        Me.TxtClave.Name = "TxtClave"
        Me.TxtClave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtClave.Size = New System.Drawing.Size(125, 21)
        Me.TxtClave.TabIndex = 1
        '
        'txtusuario
        '
        Me.txtusuario.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtusuario.Location = New System.Drawing.Point(91, 20)
        Me.txtusuario.Name = "txtusuario"
        Me.txtusuario.Size = New System.Drawing.Size(125, 21)
        Me.txtusuario.TabIndex = 0
        '
        'BtnSalir
        '
        Me.BtnSalir.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.BtnSalir.Location = New System.Drawing.Point(132, 118)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(87, 27)
        Me.BtnSalir.TabIndex = 1
        Me.BtnSalir.Text = "&Salir"
        '
        'BtnEntrar
        '
        Me.BtnEntrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.BtnEntrar.Location = New System.Drawing.Point(39, 118)
        Me.BtnEntrar.Name = "BtnEntrar"
        Me.BtnEntrar.Size = New System.Drawing.Size(87, 26)
        Me.BtnEntrar.TabIndex = 0
        Me.BtnEntrar.Text = "&Entrar"
        '
        'NAVIERABindingSource
        '
        Me.NAVIERABindingSource.DataMember = "NAVIERA"
        Me.NAVIERABindingSource.DataSource = Me.DS_Fondeados
        '
        'DS_Fondeados
        '
        Me.DS_Fondeados.DataSetName = "DS_Fondeados"
        Me.DS_Fondeados.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSFondeadosBindingSource
        '
        Me.DSFondeadosBindingSource.DataSource = Me.DS_Fondeados
        Me.DSFondeadosBindingSource.Position = 0
        '
        'DSFondeadosBindingSource1
        '
        Me.DSFondeadosBindingSource1.DataSource = Me.DS_Fondeados
        Me.DSFondeadosBindingSource1.Position = 0
        '
        'lblRegistroDeUsuario
        '
        Me.lblRegistroDeUsuario.AutoSize = True
        Me.lblRegistroDeUsuario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRegistroDeUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroDeUsuario.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblRegistroDeUsuario.Location = New System.Drawing.Point(88, 74)
        Me.lblRegistroDeUsuario.Name = "lblRegistroDeUsuario"
        Me.lblRegistroDeUsuario.Size = New System.Drawing.Size(79, 13)
        Me.lblRegistroDeUsuario.TabIndex = 3
        Me.lblRegistroDeUsuario.Text = "Alta de Usuario"
        Me.lblRegistroDeUsuario.Visible = False
        '
        'lblRecordarPassword
        '
        Me.lblRecordarPassword.AutoSize = True
        Me.lblRecordarPassword.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRecordarPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordarPassword.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblRecordarPassword.Location = New System.Drawing.Point(60, 84)
        Me.lblRecordarPassword.Name = "lblRecordarPassword"
        Me.lblRecordarPassword.Size = New System.Drawing.Size(131, 13)
        Me.lblRecordarPassword.TabIndex = 4
        Me.lblRecordarPassword.Text = "¿Olvidaste tu contraseña?"
        Me.lblRecordarPassword.Visible = False
        '
        'FrmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(261, 148)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnEntrar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MinimumSize = New System.Drawing.Size(267, 172)
        Me.Name = "FrmLogin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acceso a VALMELIX"
        Me.TopMost = True
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.TxtClave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtusuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NAVIERABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Fondeados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSFondeadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSFondeadosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DS_Fondeados As VALMELIX.DS_Fondeados
    Friend WithEvents DSFondeadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSFondeadosBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents NAVIERABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TxtClave As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtusuario As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BtnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BtnEntrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblcatalogos As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRegistroDeUsuario As System.Windows.Forms.Label
    Friend WithEvents lblRecordarPassword As System.Windows.Forms.Label
End Class
