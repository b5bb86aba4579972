<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsultaCatalogos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.CheckBox02 = New System.Windows.Forms.CheckBox
        Me.CheckBox09 = New System.Windows.Forms.CheckBox
        Me.CheckBox03 = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pbarProgresoGeneral = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox06 = New System.Windows.Forms.CheckBox
        Me.CheckBox01 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox08 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox04 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox07 = New System.Windows.Forms.CheckBox
        Me.CheckBox05 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.chkSeleccion = New System.Windows.Forms.CheckBox
        Me.btnActualizar2 = New System.Windows.Forms.Button
        Me.pbarProgresoIndividual = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblUpdateMessage = New Infragistics.Win.Misc.UltraLabel
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox02
        '
        Me.CheckBox02.AutoSize = True
        Me.CheckBox02.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox02.Location = New System.Drawing.Point(10, 82)
        Me.CheckBox02.Name = "CheckBox02"
        Me.CheckBox02.Size = New System.Drawing.Size(121, 18)
        Me.CheckBox02.TabIndex = 1
        Me.CheckBox02.Tag = "AGENTESADUANAL"
        Me.CheckBox02.Text = "Agentes Aduanales"
        Me.CheckBox02.UseVisualStyleBackColor = False
        '
        'CheckBox09
        '
        Me.CheckBox09.AutoSize = True
        Me.CheckBox09.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox09.Location = New System.Drawing.Point(10, 255)
        Me.CheckBox09.Name = "CheckBox09"
        Me.CheckBox09.Size = New System.Drawing.Size(74, 18)
        Me.CheckBox09.TabIndex = 8
        Me.CheckBox09.Tag = "EMBALAJES"
        Me.CheckBox09.Text = "Embalajes"
        Me.CheckBox09.UseVisualStyleBackColor = False
        '
        'CheckBox03
        '
        Me.CheckBox03.AutoSize = True
        Me.CheckBox03.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox03.Location = New System.Drawing.Point(10, 107)
        Me.CheckBox03.Name = "CheckBox03"
        Me.CheckBox03.Size = New System.Drawing.Size(63, 18)
        Me.CheckBox03.TabIndex = 2
        Me.CheckBox03.Tag = "BUQUES"
        Me.CheckBox03.Text = "Buques"
        Me.CheckBox03.UseVisualStyleBackColor = False
        '
        'pbarProgresoGeneral
        '
        Me.pbarProgresoGeneral.Location = New System.Drawing.Point(53, 52)
        Me.pbarProgresoGeneral.Maximum = 16
        Me.pbarProgresoGeneral.Name = "pbarProgresoGeneral"
        Me.pbarProgresoGeneral.Size = New System.Drawing.Size(328, 25)
        Me.pbarProgresoGeneral.Step = 1
        Me.pbarProgresoGeneral.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.pbarProgresoGeneral.TabIndex = 17
        Me.pbarProgresoGeneral.Text = "[Formatted]"
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.LightBlue
        Me.grpCuerpo.Appearance = Appearance1
        Me.grpCuerpo.Controls.Add(Me.CheckBox47)
        Me.grpCuerpo.Controls.Add(Me.CheckBox46)
        Me.grpCuerpo.Controls.Add(Me.CheckBox45)
        Me.grpCuerpo.Controls.Add(Me.CheckBox44)
        Me.grpCuerpo.Controls.Add(Me.CheckBox43)
        Me.grpCuerpo.Controls.Add(Me.CheckBox42)
        Me.grpCuerpo.Controls.Add(Me.CheckBox41)
        Me.grpCuerpo.Controls.Add(Me.CheckBox40)
        Me.grpCuerpo.Controls.Add(Me.CheckBox39)
        Me.grpCuerpo.Controls.Add(Me.CheckBox38)
        Me.grpCuerpo.Controls.Add(Me.CheckBox35)
        Me.grpCuerpo.Controls.Add(Me.CheckBox34)
        Me.grpCuerpo.Controls.Add(Me.CheckBox36)
        Me.grpCuerpo.Controls.Add(Me.CheckBox33)
        Me.grpCuerpo.Controls.Add(Me.CheckBox32)
        Me.grpCuerpo.Controls.Add(Me.CheckBox31)
        Me.grpCuerpo.Controls.Add(Me.CheckBox37)
        Me.grpCuerpo.Controls.Add(Me.CheckBox10)
        Me.grpCuerpo.Controls.Add(Me.CheckBox24)
        Me.grpCuerpo.Controls.Add(Me.CheckBox19)
        Me.grpCuerpo.Controls.Add(Me.CheckBox27)
        Me.grpCuerpo.Controls.Add(Me.CheckBox26)
        Me.grpCuerpo.Controls.Add(Me.CheckBox06)
        Me.grpCuerpo.Controls.Add(Me.CheckBox01)
        Me.grpCuerpo.Controls.Add(Me.CheckBox17)
        Me.grpCuerpo.Controls.Add(Me.CheckBox16)
        Me.grpCuerpo.Controls.Add(Me.CheckBox11)
        Me.grpCuerpo.Controls.Add(Me.CheckBox25)
        Me.grpCuerpo.Controls.Add(Me.CheckBox18)
        Me.grpCuerpo.Controls.Add(Me.CheckBox08)
        Me.grpCuerpo.Controls.Add(Me.CheckBox15)
        Me.grpCuerpo.Controls.Add(Me.CheckBox23)
        Me.grpCuerpo.Controls.Add(Me.CheckBox13)
        Me.grpCuerpo.Controls.Add(Me.CheckBox14)
        Me.grpCuerpo.Controls.Add(Me.CheckBox20)
        Me.grpCuerpo.Controls.Add(Me.CheckBox04)
        Me.grpCuerpo.Controls.Add(Me.CheckBox28)
        Me.grpCuerpo.Controls.Add(Me.CheckBox29)
        Me.grpCuerpo.Controls.Add(Me.CheckBox30)
        Me.grpCuerpo.Controls.Add(Me.CheckBox12)
        Me.grpCuerpo.Controls.Add(Me.CheckBox07)
        Me.grpCuerpo.Controls.Add(Me.CheckBox05)
        Me.grpCuerpo.Controls.Add(Me.CheckBox22)
        Me.grpCuerpo.Controls.Add(Me.CheckBox21)
        Me.grpCuerpo.Controls.Add(Me.chkSeleccion)
        Me.grpCuerpo.Controls.Add(Me.CheckBox09)
        Me.grpCuerpo.Controls.Add(Me.CheckBox03)
        Me.grpCuerpo.Controls.Add(Me.CheckBox02)
        Me.grpCuerpo.Location = New System.Drawing.Point(2, 45)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(411, 44)
        Me.grpCuerpo.TabIndex = 1
        Me.grpCuerpo.Text = "Selección de Catalogos"
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Standard
        Me.grpCuerpo.Visible = False
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox47.Location = New System.Drawing.Point(277, 273)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(129, 18)
        Me.CheckBox47.TabIndex = 46
        Me.CheckBox47.Tag = "TIPOARCHIVO_ACCESO"
        Me.CheckBox47.Text = "Tipo Archivo Solicitud"
        Me.CheckBox47.UseVisualStyleBackColor = False
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox46.Location = New System.Drawing.Point(277, 322)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(102, 18)
        Me.CheckBox46.TabIndex = 45
        Me.CheckBox46.Tag = "TIPOSOLICITUD_TRAMITE"
        Me.CheckBox46.Text = "Tipo Sol Tramite"
        Me.CheckBox46.UseVisualStyleBackColor = False
        Me.CheckBox46.Visible = False
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox45.Location = New System.Drawing.Point(277, 249)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(129, 18)
        Me.CheckBox45.TabIndex = 44
        Me.CheckBox45.Tag = "TIPOSOLICITUD_ACCESO"
        Me.CheckBox45.Text = "Tipo Solicitud Acceso"
        Me.CheckBox45.UseVisualStyleBackColor = False
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox44.Location = New System.Drawing.Point(277, 225)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(131, 18)
        Me.CheckBox44.TabIndex = 43
        Me.CheckBox44.Tag = "TIPOEMPRESA_ACCESO"
        Me.CheckBox44.Text = "Tipo Empresa Acceso"
        Me.CheckBox44.UseVisualStyleBackColor = False
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox43.Location = New System.Drawing.Point(277, 201)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(131, 18)
        Me.CheckBox43.TabIndex = 42
        Me.CheckBox43.Tag = "TIPOPERSONAL_ACCESO"
        Me.CheckBox43.Text = "Tipo Personal Acceso"
        Me.CheckBox43.UseVisualStyleBackColor = False
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox42.Location = New System.Drawing.Point(277, 177)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox42.TabIndex = 41
        Me.CheckBox42.Tag = "TIPOACCESO_PERSONAL"
        Me.CheckBox42.Text = "Tipo Acceso"
        Me.CheckBox42.UseVisualStyleBackColor = False
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox41.Location = New System.Drawing.Point(277, 153)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(124, 18)
        Me.CheckBox41.TabIndex = 40
        Me.CheckBox41.Tag = "TIPOTRAMITE_ACCESO"
        Me.CheckBox41.Text = "Tipo Tramite Acceso"
        Me.CheckBox41.UseVisualStyleBackColor = False
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox40.Location = New System.Drawing.Point(277, 129)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(111, 18)
        Me.CheckBox40.TabIndex = 39
        Me.CheckBox40.Tag = "AREA_ACCESO"
        Me.CheckBox40.Text = "Areas de Acceso"
        Me.CheckBox40.UseVisualStyleBackColor = False
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox39.Location = New System.Drawing.Point(277, 341)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(111, 18)
        Me.CheckBox39.TabIndex = 38
        Me.CheckBox39.Tag = "CONCEPTOSMOV"
        Me.CheckBox39.Text = "Cve Tipo Mov Alm"
        Me.CheckBox39.UseVisualStyleBackColor = False
        Me.CheckBox39.Visible = False
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox38.Location = New System.Drawing.Point(277, 360)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox38.TabIndex = 37
        Me.CheckBox38.Tag = "TIPOSMOV"
        Me.CheckBox38.Text = "Tipos Mov Alm"
        Me.CheckBox38.UseVisualStyleBackColor = False
        Me.CheckBox38.Visible = False
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox35.Location = New System.Drawing.Point(277, 105)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(66, 18)
        Me.CheckBox35.TabIndex = 34
        Me.CheckBox35.Tag = "MODELOS"
        Me.CheckBox35.Text = "Modelos"
        Me.CheckBox35.UseVisualStyleBackColor = False
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox34.Location = New System.Drawing.Point(277, 81)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(69, 18)
        Me.CheckBox34.TabIndex = 33
        Me.CheckBox34.Tag = "DEMORAS"
        Me.CheckBox34.Text = "Demoras"
        Me.CheckBox34.UseVisualStyleBackColor = False
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox36.Location = New System.Drawing.Point(277, 379)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(105, 18)
        Me.CheckBox36.TabIndex = 35
        Me.CheckBox36.Tag = "MANIOBRISTAS"
        Me.CheckBox36.Text = "Maniobristas SIP"
        Me.CheckBox36.UseVisualStyleBackColor = False
        Me.CheckBox36.Visible = False
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox33.Location = New System.Drawing.Point(277, 57)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(114, 18)
        Me.CheckBox33.TabIndex = 32
        Me.CheckBox33.Tag = "AREAS_ALM"
        Me.CheckBox33.Text = "Areas-Almacenes"
        Me.CheckBox33.UseVisualStyleBackColor = False
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox32.Location = New System.Drawing.Point(150, 429)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(106, 18)
        Me.CheckBox32.TabIndex = 31
        Me.CheckBox32.Tag = "TIPO_ARTICULOS"
        Me.CheckBox32.Text = "Tipo de Articulos"
        Me.CheckBox32.UseVisualStyleBackColor = False
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox31.Location = New System.Drawing.Point(150, 404)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(51, 18)
        Me.CheckBox31.TabIndex = 30
        Me.CheckBox31.Tag = "IMOS"
        Me.CheckBox31.Text = "IMOS"
        Me.CheckBox31.UseVisualStyleBackColor = False
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox37.Location = New System.Drawing.Point(277, 398)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(111, 18)
        Me.CheckBox37.TabIndex = 36
        Me.CheckBox37.Tag = "CONFIGURACIONSAMM3"
        Me.CheckBox37.Text = "Configura Samm3"
        Me.CheckBox37.UseVisualStyleBackColor = False
        Me.CheckBox37.Visible = False
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox10.Location = New System.Drawing.Point(10, 280)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(74, 18)
        Me.CheckBox10.TabIndex = 9
        Me.CheckBox10.Tag = "EMPRESAS"
        Me.CheckBox10.Text = "Empresas"
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox24.Location = New System.Drawing.Point(150, 230)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox24.TabIndex = 23
        Me.CheckBox24.Tag = "EMP_REMOLCADORES"
        Me.CheckBox24.Text = "Remolcadores"
        Me.CheckBox24.UseVisualStyleBackColor = False
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox19.Location = New System.Drawing.Point(150, 106)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(57, 18)
        Me.CheckBox19.TabIndex = 18
        Me.CheckBox19.Tag = "EMP_PILOTOS"
        Me.CheckBox19.Text = "Pilotos"
        Me.CheckBox19.UseVisualStyleBackColor = False
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox27.Location = New System.Drawing.Point(150, 305)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(124, 18)
        Me.CheckBox27.TabIndex = 26
        Me.CheckBox27.Tag = "TIPO_DOCUMENTOS"
        Me.CheckBox27.Text = "Tipo de Documentos"
        Me.CheckBox27.UseVisualStyleBackColor = False
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox26.Location = New System.Drawing.Point(150, 280)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(93, 18)
        Me.CheckBox26.TabIndex = 25
        Me.CheckBox26.Tag = "ROLESUSUARIO"
        Me.CheckBox26.Text = "Roles Usuario"
        Me.CheckBox26.UseVisualStyleBackColor = False
        '
        'CheckBox06
        '
        Me.CheckBox06.AutoSize = True
        Me.CheckBox06.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox06.Location = New System.Drawing.Point(10, 181)
        Me.CheckBox06.Name = "CheckBox06"
        Me.CheckBox06.Size = New System.Drawing.Size(131, 18)
        Me.CheckBox06.TabIndex = 5
        Me.CheckBox06.Tag = "BUQUESOPERACION"
        Me.CheckBox06.Text = "Operación de Buques"
        Me.CheckBox06.UseVisualStyleBackColor = False
        '
        'CheckBox01
        '
        Me.CheckBox01.AutoSize = True
        Me.CheckBox01.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox01.Location = New System.Drawing.Point(10, 57)
        Me.CheckBox01.Name = "CheckBox01"
        Me.CheckBox01.Size = New System.Drawing.Size(56, 18)
        Me.CheckBox01.TabIndex = 0
        Me.CheckBox01.Tag = "AREAS"
        Me.CheckBox01.Text = "Areas"
        Me.CheckBox01.UseVisualStyleBackColor = False
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox17.Location = New System.Drawing.Point(150, 57)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(69, 18)
        Me.CheckBox17.TabIndex = 16
        Me.CheckBox17.Tag = "NAVIERAS"
        Me.CheckBox17.Text = "Navieras"
        Me.CheckBox17.UseVisualStyleBackColor = False
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox16.Location = New System.Drawing.Point(10, 425)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(120, 18)
        Me.CheckBox16.TabIndex = 15
        Me.CheckBox16.Tag = "MUELLESDISPONIBLES"
        Me.CheckBox16.Text = "Muelles Disponibles"
        Me.CheckBox16.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox11.Location = New System.Drawing.Point(10, 305)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(64, 18)
        Me.CheckBox11.TabIndex = 10
        Me.CheckBox11.Tag = "EQUIPOS"
        Me.CheckBox11.Text = "Equipos"
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox25.Location = New System.Drawing.Point(150, 255)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(98, 18)
        Me.CheckBox25.TabIndex = 24
        Me.CheckBox25.Tag = "ROLESEMPRESA"
        Me.CheckBox25.Text = "Roles Empresa"
        Me.CheckBox25.UseVisualStyleBackColor = False
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox18.Location = New System.Drawing.Point(150, 82)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(58, 18)
        Me.CheckBox18.TabIndex = 17
        Me.CheckBox18.Tag = "PAISES"
        Me.CheckBox18.Text = "Países"
        Me.CheckBox18.UseVisualStyleBackColor = False
        '
        'CheckBox08
        '
        Me.CheckBox08.AutoSize = True
        Me.CheckBox08.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox08.Location = New System.Drawing.Point(10, 230)
        Me.CheckBox08.Name = "CheckBox08"
        Me.CheckBox08.Size = New System.Drawing.Size(88, 18)
        Me.CheckBox08.TabIndex = 7
        Me.CheckBox08.Tag = "CONDUCTORES"
        Me.CheckBox08.Text = "Conductores"
        Me.CheckBox08.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox15.Location = New System.Drawing.Point(10, 404)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(62, 18)
        Me.CheckBox15.TabIndex = 14
        Me.CheckBox15.Tag = "MUELLES"
        Me.CheckBox15.Text = "Muelles"
        Me.CheckBox15.UseVisualStyleBackColor = False
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox23.Location = New System.Drawing.Point(150, 205)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(79, 18)
        Me.CheckBox23.TabIndex = 22
        Me.CheckBox23.Tag = "REGIMENES"
        Me.CheckBox23.Text = "Regimenes"
        Me.CheckBox23.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox13.Location = New System.Drawing.Point(10, 354)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(87, 18)
        Me.CheckBox13.TabIndex = 12
        Me.CheckBox13.Tag = "EMP_MANIOBRISTAS"
        Me.CheckBox13.Text = "Maniobristas"
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox14.Location = New System.Drawing.Point(10, 379)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(62, 18)
        Me.CheckBox14.TabIndex = 13
        Me.CheckBox14.Tag = "MARCAS"
        Me.CheckBox14.Text = "Marcas"
        Me.CheckBox14.UseVisualStyleBackColor = False
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox20.Location = New System.Drawing.Point(150, 131)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(75, 18)
        Me.CheckBox20.TabIndex = 19
        Me.CheckBox20.Tag = "PRODUCTOS"
        Me.CheckBox20.Text = "Productos"
        Me.CheckBox20.UseVisualStyleBackColor = False
        '
        'CheckBox04
        '
        Me.CheckBox04.AutoSize = True
        Me.CheckBox04.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox04.Location = New System.Drawing.Point(10, 131)
        Me.CheckBox04.Name = "CheckBox04"
        Me.CheckBox04.Size = New System.Drawing.Size(116, 18)
        Me.CheckBox04.TabIndex = 3
        Me.CheckBox04.Tag = "BUQUESATRACADOS"
        Me.CheckBox04.Text = "Buques Atracados"
        Me.CheckBox04.UseVisualStyleBackColor = False
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox28.Location = New System.Drawing.Point(150, 329)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(99, 18)
        Me.CheckBox28.TabIndex = 27
        Me.CheckBox28.Tag = "TIPOS_CARGA"
        Me.CheckBox28.Text = "Tipos de Carga"
        Me.CheckBox28.UseVisualStyleBackColor = False
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox29.Location = New System.Drawing.Point(150, 354)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(126, 18)
        Me.CheckBox29.TabIndex = 28
        Me.CheckBox29.Tag = "TIPO_CONTENEDOR"
        Me.CheckBox29.Text = "Tipos de Contenedor"
        Me.CheckBox29.UseVisualStyleBackColor = False
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox30.Location = New System.Drawing.Point(150, 379)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(85, 18)
        Me.CheckBox30.TabIndex = 29
        Me.CheckBox30.Tag = "TRANSPORTES"
        Me.CheckBox30.Text = "Transportes"
        Me.CheckBox30.UseVisualStyleBackColor = False
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox12.Location = New System.Drawing.Point(10, 330)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(123, 18)
        Me.CheckBox12.TabIndex = 11
        Me.CheckBox12.Tag = "BUQUESHISTORICO"
        Me.CheckBox12.Text = "Historico de Buques"
        Me.CheckBox12.UseVisualStyleBackColor = False
        '
        'CheckBox07
        '
        Me.CheckBox07.AutoSize = True
        Me.CheckBox07.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox07.Location = New System.Drawing.Point(10, 206)
        Me.CheckBox07.Name = "CheckBox07"
        Me.CheckBox07.Size = New System.Drawing.Size(130, 18)
        Me.CheckBox07.TabIndex = 6
        Me.CheckBox07.Tag = "BUQUESPROGRAMADOS"
        Me.CheckBox07.Text = "Buques Programados"
        Me.CheckBox07.UseVisualStyleBackColor = False
        '
        'CheckBox05
        '
        Me.CheckBox05.AutoSize = True
        Me.CheckBox05.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox05.Location = New System.Drawing.Point(10, 156)
        Me.CheckBox05.Name = "CheckBox05"
        Me.CheckBox05.Size = New System.Drawing.Size(120, 18)
        Me.CheckBox05.TabIndex = 4
        Me.CheckBox05.Tag = "BUQUESFONDEADOS"
        Me.CheckBox05.Text = "Buques Fondeados"
        Me.CheckBox05.UseVisualStyleBackColor = False
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox22.Location = New System.Drawing.Point(150, 181)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(68, 18)
        Me.CheckBox22.TabIndex = 21
        Me.CheckBox22.Tag = "RECINTOS"
        Me.CheckBox22.Text = "Recintos"
        Me.CheckBox22.UseVisualStyleBackColor = False
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox21.Location = New System.Drawing.Point(150, 156)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(63, 18)
        Me.CheckBox21.TabIndex = 20
        Me.CheckBox21.Tag = "PUERTOS"
        Me.CheckBox21.Text = "Puertos"
        Me.CheckBox21.UseVisualStyleBackColor = False
        '
        'chkSeleccion
        '
        Me.chkSeleccion.AutoSize = True
        Me.chkSeleccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSeleccion.Location = New System.Drawing.Point(132, 20)
        Me.chkSeleccion.Name = "chkSeleccion"
        Me.chkSeleccion.Size = New System.Drawing.Size(132, 17)
        Me.chkSeleccion.TabIndex = 0
        Me.chkSeleccion.Text = "Seleccionar Todos"
        Me.chkSeleccion.UseVisualStyleBackColor = True
        '
        'btnActualizar2
        '
        Me.btnActualizar2.BackColor = System.Drawing.Color.Gainsboro
        Me.btnActualizar2.Location = New System.Drawing.Point(182, 102)
        Me.btnActualizar2.Name = "btnActualizar2"
        Me.btnActualizar2.Size = New System.Drawing.Size(72, 24)
        Me.btnActualizar2.TabIndex = 18
        Me.btnActualizar2.Text = "Actualizar"
        Me.btnActualizar2.UseVisualStyleBackColor = False
        '
        'pbarProgresoIndividual
        '
        Me.pbarProgresoIndividual.Location = New System.Drawing.Point(53, 78)
        Me.pbarProgresoIndividual.Maximum = 16
        Me.pbarProgresoIndividual.Name = "pbarProgresoIndividual"
        Me.pbarProgresoIndividual.Size = New System.Drawing.Size(328, 20)
        Me.pbarProgresoIndividual.Step = 1
        Me.pbarProgresoIndividual.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.pbarProgresoIndividual.TabIndex = 19
        Me.pbarProgresoIndividual.Text = "[Formatted]"
        '
        'grpBarraDeBotones
        '
        Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance2
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.IdeMenuBar
        Me.grpBarraDeBotones.Controls.Add(Me.lblUpdateMessage)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(2, 1)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(415, 42)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'lblUpdateMessage
        '
        Me.lblUpdateMessage.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.ForeColor = System.Drawing.Color.Gray
        Me.lblUpdateMessage.Appearance = Appearance3
        Me.lblUpdateMessage.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUpdateMessage.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUpdateMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance4.BackColor = System.Drawing.Color.GreenYellow
        Appearance4.FontData.ItalicAsString = "True"
        Appearance4.ForeColor = System.Drawing.Color.Red
        Me.lblUpdateMessage.HotTrackAppearance = Appearance4
        Me.lblUpdateMessage.Location = New System.Drawing.Point(11, 12)
        Me.lblUpdateMessage.Name = "lblUpdateMessage"
        Me.lblUpdateMessage.Size = New System.Drawing.Size(359, 19)
        Me.lblUpdateMessage.TabIndex = 37
        Me.lblUpdateMessage.Text = "  Su sistema ha sido actualizado, favor de dar click en el botón Aceptar para act" & _
            "ualizar sus Catálogos ..."
        Me.lblUpdateMessage.Visible = False
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance8
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(379, 3)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ConsultaCatalogos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(416, 130)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.pbarProgresoIndividual)
        Me.Controls.Add(Me.btnActualizar2)
        Me.Controls.Add(Me.pbarProgresoGeneral)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(432, 168)
        Me.MinimizeBox = False
        Me.Name = "ConsultaCatalogos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualización de Catalogos"
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo.ResumeLayout(False)
        Me.grpCuerpo.PerformLayout()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox07 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox09 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnActualizar2 As System.Windows.Forms.Button
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents grpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
End Class
