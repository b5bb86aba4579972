Partial Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoFormatoUnico))
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook10 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FORMATOUNICOVEHICULOS", -1)
        Dim Ptda As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Nombremarca As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreMarca")
        Dim Nombremodelo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreModelo")
        Dim Vin As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vin")
        Dim Folio As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Folio")
        Dim FechaVigenciaDePoliza As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaVigenciaDePoliza")
        Dim Poliza As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poliza")
        Dim Placa As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Placa")
        Dim Color As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Observaciones As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim FKFORMATOUNICOVEHICULOSFORMATOUNICOVEHICULOARCHIVO As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO", 0)
        Dim VehiculoPtda As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VehiculoPtda")
        Dim Nid As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid")
        Dim Nombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim TipoDeArchivo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoDeArchivo")
        Dim NombreTipoDeArchivo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreTipoDeArchivo")
        Dim Archivo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Archivo")
        Dim DireccionLocal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DireccionLocal")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook11 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOARCHIVO_ACCESO", -1)
        Dim NidAcceso As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim NombreAcceso As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim CBAJA As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ARCHIVOS", -1)
        Dim NidM As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid")
        Dim ArchivoM As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARCHIVO")
        Dim NOMBREM As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim DESCRIPCION As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim LONGITUD As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LONGITUD")
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ColScrollRegion1 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(0)
        '
        'gridColeccionPersonal
        '
        Appearance35.FontData.BoldAsString = "True"
        Appearance35.FontData.Name = "Trebuchet MS"
        Appearance35.FontData.SizeInPoints = 10.0!
        Appearance35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance35.ImageBackground = CType(resources.GetObject("Appearance35.ImageBackground"), System.Drawing.Image)
        Appearance35.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance35.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionPersonal.DisplayLayout.GroupByBox.Appearance = Appearance35
        Me.gridColeccionPersonal.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridColeccionPersonal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridColeccionPersonal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridColeccionPersonal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridColeccionPersonal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridColeccionPersonal.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridColeccionPersonal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridColeccionPersonal.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.gridColeccionPersonal.DisplayLayout.Override.CardAreaAppearance = Appearance36
        Appearance37.BorderColor = System.Drawing.Color.Transparent
        Appearance37.FontData.Name = "Verdana"
        Me.gridColeccionPersonal.DisplayLayout.Override.CellAppearance = Appearance37
        Appearance38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance38.ImageBackground = CType(resources.GetObject("Appearance38.ImageBackground"), System.Drawing.Image)
        Appearance38.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance38.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionPersonal.DisplayLayout.Override.CellButtonAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridColeccionPersonal.DisplayLayout.Override.FilterCellAppearance = Appearance39
        Appearance40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance40.ImageBackground = CType(resources.GetObject("Appearance40.ImageBackground"), System.Drawing.Image)
        Appearance40.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridColeccionPersonal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridColeccionPersonal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance41
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Trebuchet MS"
        Appearance42.FontData.SizeInPoints = 10.0!
        Appearance42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance42.ImageBackground = CType(resources.GetObject("Appearance42.ImageBackground"), System.Drawing.Image)
        Appearance42.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.gridColeccionPersonal.DisplayLayout.Override.HeaderAppearance = Appearance42
        Me.gridColeccionPersonal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridColeccionPersonal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance43.BorderColor = System.Drawing.Color.Transparent
        Me.gridColeccionPersonal.DisplayLayout.Override.RowAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.Color.White
        Me.gridColeccionPersonal.DisplayLayout.Override.RowSelectorAppearance = Appearance44
        Appearance45.BorderColor = System.Drawing.Color.Transparent
        Appearance45.ForeColor = System.Drawing.Color.Black
        Me.gridColeccionPersonal.DisplayLayout.Override.SelectedCellAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Transparent
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance46.ImageBackground = CType(resources.GetObject("Appearance46.ImageBackground"), System.Drawing.Image)
        Appearance46.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance46.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionPersonal.DisplayLayout.Override.SelectedRowAppearance = Appearance46
        Appearance47.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance47.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook10.Appearance = Appearance47
        Appearance48.ImageBackground = CType(resources.GetObject("Appearance48.ImageBackground"), System.Drawing.Image)
        Appearance48.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook10.AppearanceHorizontal = Appearance48
        Appearance49.ImageBackground = CType(resources.GetObject("Appearance49.ImageBackground"), System.Drawing.Image)
        Appearance49.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance49.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook10.AppearanceVertical = Appearance49
        Appearance50.ImageBackground = CType(resources.GetObject("Appearance50.ImageBackground"), System.Drawing.Image)
        Appearance50.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook10.TrackAppearanceHorizontal = Appearance50
        Appearance51.ImageBackground = CType(resources.GetObject("Appearance51.ImageBackground"), System.Drawing.Image)
        Appearance51.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance51.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook10.TrackAppearanceVertical = Appearance51
        Me.gridColeccionPersonal.DisplayLayout.ScrollBarLook = ScrollBarLook10
        Me.gridColeccionPersonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridColeccionPersonal.Location = New System.Drawing.Point(39, 36)
        Me.gridColeccionPersonal.Name = "gridColeccionPersonal"
        Me.gridColeccionPersonal.Size = New System.Drawing.Size(833, 147)
        Me.gridColeccionPersonal.TabIndex = 82
        Me.gridColeccionPersonal.Text = "Personal"
        Me.gridColeccionPersonal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'FORMATOUNICOPERSONALBindingSource
        '
        Me.FORMATOUNICOPERSONALBindingSource.DataMember = "FORMATOUNICOPERSONAL"
        Me.FORMATOUNICOPERSONALBindingSource.DataSource = Me.DS_AuxDoctoFormatoUnico
        '
        'DS_AuxDoctoFormatoUnico
        '
        Me.DS_AuxDoctoFormatoUnico.DataSetName = "DS_AuxDoctoFormatoUnico"
        Me.DS_AuxDoctoFormatoUnico.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'utabVehiculos
        '
        Me.utabVehiculos.Controls.Add(Me.btnXlsLoadVehiculo)
        Me.utabVehiculos.Controls.Add(Me.btnDelFileVehiculo)
        Me.utabVehiculos.Controls.Add(Me.btnAddFileVehiculo)
        Me.utabVehiculos.Controls.Add(Me.btnXlsExpVehiculo)
        Me.utabVehiculos.Controls.Add(Me.btnAddVehiculo)
        Me.utabVehiculos.Controls.Add(Me.btnDelVehiculo)
        Me.utabVehiculos.Controls.Add(Me.dtpFechaVigenciaPoliza)
        Me.utabVehiculos.Controls.Add(Me.gridColeccionVehiculos)
        Me.utabVehiculos.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabVehiculos.Name = "utabVehiculos"
        Me.utabVehiculos.Size = New System.Drawing.Size(879, 183)
        '
        'btnXlsLoadVehiculo
        '
        Appearance52.BackColor = System.Drawing.Color.Gainsboro
        Appearance52.Image = Global.VALMELIX.My.Resources.Resources.Orders32T
        Me.btnXlsLoadVehiculo.Appearance = Appearance52
        Me.btnXlsLoadVehiculo.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnXlsLoadVehiculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXlsLoadVehiculo.Location = New System.Drawing.Point(8, 73)
        Me.btnXlsLoadVehiculo.Name = "btnXlsLoadVehiculo"
        Me.btnXlsLoadVehiculo.Size = New System.Drawing.Size(28, 25)
        Me.btnXlsLoadVehiculo.TabIndex = 92
        '
        'btnDelFileVehiculo
        '
        Me.btnDelFileVehiculo.Location = New System.Drawing.Point(145, 9)
        Me.btnDelFileVehiculo.Name = "btnDelFileVehiculo"
        Me.btnDelFileVehiculo.Size = New System.Drawing.Size(93, 23)
        Me.btnDelFileVehiculo.TabIndex = 91
        Me.btnDelFileVehiculo.Text = "Borrar anexo"
        '
        'btnAddFileVehiculo
        '
        Me.btnAddFileVehiculo.Location = New System.Drawing.Point(42, 9)
        Me.btnAddFileVehiculo.Name = "btnAddFileVehiculo"
        Me.btnAddFileVehiculo.Size = New System.Drawing.Size(93, 23)
        Me.btnAddFileVehiculo.TabIndex = 90
        Me.btnAddFileVehiculo.Text = "Agregar anexo"
        '
        'btnXlsExpVehiculo
        '
        Appearance53.BackColor = System.Drawing.Color.Gainsboro
        Appearance53.Image = Global.VALMELIX.My.Resources.Resources.excel
        Me.btnXlsExpVehiculo.Appearance = Appearance53
        Me.btnXlsExpVehiculo.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnXlsExpVehiculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXlsExpVehiculo.Location = New System.Drawing.Point(9, 104)
        Me.btnXlsExpVehiculo.Name = "btnXlsExpVehiculo"
        Me.btnXlsExpVehiculo.Size = New System.Drawing.Size(28, 25)
        Me.btnXlsExpVehiculo.TabIndex = 88
        '
        'btnAddVehiculo
        '
        Appearance54.BackColor = System.Drawing.Color.Gainsboro
        Appearance54.Image = Global.VALMELIX.My.Resources.Resources.boton_agregar_16
        Appearance54.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_agregar_disabled16
        Me.btnAddVehiculo.Appearance = Appearance54
        Me.btnAddVehiculo.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnAddVehiculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddVehiculo.Location = New System.Drawing.Point(8, 5)
        Me.btnAddVehiculo.Name = "btnAddVehiculo"
        Me.btnAddVehiculo.Size = New System.Drawing.Size(28, 25)
        Me.btnAddVehiculo.TabIndex = 87
        '
        'btnDelVehiculo
        '
        Appearance55.BackColor = System.Drawing.Color.Gainsboro
        Appearance55.Image = Global.VALMELIX.My.Resources.Resources.boton_quitar_16
        Appearance55.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_quitar_disabled16
        Me.btnDelVehiculo.Appearance = Appearance55
        Me.btnDelVehiculo.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.btnDelVehiculo.Enabled = False
        Me.btnDelVehiculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelVehiculo.Location = New System.Drawing.Point(8, 36)
        Me.btnDelVehiculo.Name = "btnDelVehiculo"
        Me.btnDelVehiculo.Size = New System.Drawing.Size(28, 25)
        Me.btnDelVehiculo.TabIndex = 86
        '
        'gridColeccionVehiculos
        '
        Me.gridColeccionVehiculos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridColeccionVehiculos.DataSource = Me.FORMATOUNICOVEHICULOSBindingSource
        Appearance56.BackColor = System.Drawing.Color.White
        Appearance56.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridColeccionVehiculos.DisplayLayout.AddNewBox.Appearance = Appearance56
        Me.gridColeccionVehiculos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Appearance57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance57.ImageBackground = CType(resources.GetObject("Appearance57.ImageBackground"), System.Drawing.Image)
        Appearance57.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance57.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance57.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionVehiculos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance57
        Me.gridColeccionVehiculos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridColeccionVehiculos.DisplayLayout.AddNewBox.ButtonConnectorStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.gridColeccionVehiculos.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance58.BackColor = System.Drawing.Color.White
        Appearance58.BorderColor = System.Drawing.Color.White
        Me.gridColeccionVehiculos.DisplayLayout.Appearance = Appearance58
        Ptda.Header.VisiblePosition = 0
        Ptda.Width = 27
        Nombremarca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Nombremarca.Header.VisiblePosition = 1
        Nombremarca.MaxLength = 50
        Nombremodelo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Nombremodelo.Header.VisiblePosition = 2
        Nombremodelo.MaxLength = 50
        Vin.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Vin.Header.VisiblePosition = 3
        Folio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Folio.Header.VisiblePosition = 4
        Folio.MaxLength = 25
        FechaVigenciaDePoliza.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        FechaVigenciaDePoliza.EditorControl = Me.dtpFechaVigenciaPoliza
        FechaVigenciaDePoliza.Header.VisiblePosition = 5
        Poliza.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Poliza.Header.VisiblePosition = 6
        Poliza.MaxLength = 20
        Placa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Placa.Header.VisiblePosition = 7
        Placa.MaxLength = 20
        Color.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Color.Header.VisiblePosition = 8
        Observaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Observaciones.Header.VisiblePosition = 9
        FKFORMATOUNICOVEHICULOSFORMATOUNICOVEHICULOARCHIVO.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {Ptda, Nombremarca, Nombremodelo, Vin, Folio, FechaVigenciaDePoliza, Poliza, Placa, Color, Observaciones, FKFORMATOUNICOVEHICULOSFORMATOUNICOVEHICULOARCHIVO})
        VehiculoPtda.Header.VisiblePosition = 0
        VehiculoPtda.Hidden = True
        Nid.Header.VisiblePosition = 1
        Nid.Hidden = True
        Nombre.Header.VisiblePosition = 2
        Nombre.Width = 8
        TipoDeArchivo.Header.VisiblePosition = 3
        TipoDeArchivo.Hidden = True
        NombreTipoDeArchivo.Header.VisiblePosition = 4
        NombreTipoDeArchivo.Hidden = True
        Archivo.Header.VisiblePosition = 5
        Archivo.Hidden = True
        DireccionLocal.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {VehiculoPtda, Nid, Nombre, TipoDeArchivo, NombreTipoDeArchivo, Archivo, DireccionLocal})
        Me.gridColeccionVehiculos.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridColeccionVehiculos.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.gridColeccionVehiculos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.gridColeccionVehiculos.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.Raised
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance59.FontData.Name = "Trebuchet MS"
        Appearance59.FontData.SizeInPoints = 9.0!
        Appearance59.ForeColor = System.Drawing.Color.White
        Appearance59.TextHAlignAsString = "Right"
        Me.gridColeccionVehiculos.DisplayLayout.CaptionAppearance = Appearance59
        Me.gridColeccionVehiculos.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("gridColeccionVehiculos.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.gridColeccionVehiculos.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("gridColeccionVehiculos.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.gridColeccionVehiculos.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("gridColeccionVehiculos.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.gridColeccionVehiculos.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("gridColeccionVehiculos.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance60.FontData.BoldAsString = "True"
        Appearance60.FontData.Name = "Trebuchet MS"
        Appearance60.FontData.SizeInPoints = 10.0!
        Appearance60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance60.ImageBackground = CType(resources.GetObject("Appearance60.ImageBackground"), System.Drawing.Image)
        Appearance60.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance60.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionVehiculos.DisplayLayout.GroupByBox.Appearance = Appearance60
        Me.gridColeccionVehiculos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridColeccionVehiculos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.gridColeccionVehiculos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridColeccionVehiculos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridColeccionVehiculos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridColeccionVehiculos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridColeccionVehiculos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridColeccionVehiculos.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance61.BackColor = System.Drawing.Color.Transparent
        Me.gridColeccionVehiculos.DisplayLayout.Override.CardAreaAppearance = Appearance61
        Appearance62.BorderColor = System.Drawing.Color.Transparent
        Appearance62.FontData.Name = "Verdana"
        Me.gridColeccionVehiculos.DisplayLayout.Override.CellAppearance = Appearance62
        Appearance63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance63.ImageBackground = CType(resources.GetObject("Appearance63.ImageBackground"), System.Drawing.Image)
        Appearance63.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance63.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionVehiculos.DisplayLayout.Override.CellButtonAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridColeccionVehiculos.DisplayLayout.Override.FilterCellAppearance = Appearance64
        Appearance65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance65.ImageBackground = CType(resources.GetObject("Appearance65.ImageBackground"), System.Drawing.Image)
        Appearance65.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridColeccionVehiculos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance66.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridColeccionVehiculos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance66
        Appearance67.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance67.FontData.BoldAsString = "True"
        Appearance67.FontData.Name = "Trebuchet MS"
        Appearance67.FontData.SizeInPoints = 10.0!
        Appearance67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance67.ImageBackground = CType(resources.GetObject("Appearance67.ImageBackground"), System.Drawing.Image)
        Appearance67.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance67.TextHAlignAsString = "Left"
        Appearance67.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.gridColeccionVehiculos.DisplayLayout.Override.HeaderAppearance = Appearance67
        Me.gridColeccionVehiculos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridColeccionVehiculos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance68.BorderColor = System.Drawing.Color.Transparent
        Me.gridColeccionVehiculos.DisplayLayout.Override.RowAppearance = Appearance68
        Appearance69.BackColor = System.Drawing.Color.White
        Me.gridColeccionVehiculos.DisplayLayout.Override.RowSelectorAppearance = Appearance69
        Appearance70.BorderColor = System.Drawing.Color.Transparent
        Appearance70.ForeColor = System.Drawing.Color.Black
        Me.gridColeccionVehiculos.DisplayLayout.Override.SelectedCellAppearance = Appearance70
        Appearance71.BorderColor = System.Drawing.Color.Transparent
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance71.ImageBackground = CType(resources.GetObject("Appearance71.ImageBackground"), System.Drawing.Image)
        Appearance71.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance71.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridColeccionVehiculos.DisplayLayout.Override.SelectedRowAppearance = Appearance71
        Appearance72.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance72.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook11.Appearance = Appearance72
        Appearance73.ImageBackground = CType(resources.GetObject("Appearance73.ImageBackground"), System.Drawing.Image)
        Appearance73.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook11.AppearanceHorizontal = Appearance73
        Appearance74.ImageBackground = CType(resources.GetObject("Appearance74.ImageBackground"), System.Drawing.Image)
        Appearance74.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance74.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook11.AppearanceVertical = Appearance74
        Appearance75.ImageBackground = CType(resources.GetObject("Appearance75.ImageBackground"), System.Drawing.Image)
        Appearance75.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook11.TrackAppearanceHorizontal = Appearance75
        Appearance76.ImageBackground = CType(resources.GetObject("Appearance76.ImageBackground"), System.Drawing.Image)
        Appearance76.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance76.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook11.TrackAppearanceVertical = Appearance76
        Me.gridColeccionVehiculos.DisplayLayout.ScrollBarLook = ScrollBarLook11
        Me.gridColeccionVehiculos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridColeccionVehiculos.Location = New System.Drawing.Point(39, 36)
        Me.gridColeccionVehiculos.Name = "gridColeccionVehiculos"
        Me.gridColeccionVehiculos.Size = New System.Drawing.Size(833, 147)
        Me.gridColeccionVehiculos.TabIndex = 1
        Me.gridColeccionVehiculos.Text = "Vehiculos"
        Me.gridColeccionVehiculos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'FORMATOUNICOVEHICULOSBindingSource
        '
        Me.FORMATOUNICOVEHICULOSBindingSource.DataMember = "FORMATOUNICOVEHICULOS"
        Me.FORMATOUNICOVEHICULOSBindingSource.DataSource = Me.DS_AuxDoctoFormatoUnico
        '
        'utabAnexos
        '
        Me.utabAnexos.Controls.Add(Me.pbarProgreso)
        Me.utabAnexos.Controls.Add(Me.cmbTipoArchivoAcceso)
        Me.utabAnexos.Controls.Add(Me.btnBorrarArchivos)
        Me.utabAnexos.Controls.Add(Me.btnLocalizarArchivo)
        Me.utabAnexos.Controls.Add(Me.gridArchivos)
        Me.utabAnexos.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabAnexos.Name = "utabAnexos"
        Me.utabAnexos.Size = New System.Drawing.Size(879, 183)
        '
        'pbarProgreso
        '
        Me.pbarProgreso.Location = New System.Drawing.Point(544, 160)
        Me.pbarProgreso.Maximum = 16
        Me.pbarProgreso.Name = "pbarProgreso"
        Me.pbarProgreso.Size = New System.Drawing.Size(328, 20)
        Me.pbarProgreso.Step = 1
        Me.pbarProgreso.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.pbarProgreso.TabIndex = 87
        Me.pbarProgreso.Text = "[Formatted]"
        '
        'cmbTipoArchivoAcceso
        '
        Appearance77.BackColor = System.Drawing.Color.Beige
        Appearance77.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoArchivoAcceso.Appearance = Appearance77
        Me.cmbTipoArchivoAcceso.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTipoArchivoAcceso.DataSource = Me.TIPOARCHIVOACCESOBindingSource
        Appearance78.BackColor = System.Drawing.SystemColors.Window
        Appearance78.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance78.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoArchivoAcceso.DisplayLayout.Appearance = Appearance78
        NidAcceso.Header.VisiblePosition = 2
        NidAcceso.Hidden = True
        NidAcceso.Width = 120
        NombreAcceso.Header.Caption = "Tipo de Solicitud"
        NombreAcceso.Header.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.None
        NombreAcceso.Header.VisiblePosition = 0
        NombreAcceso.Width = 180
        CBAJA.Header.VisiblePosition = 1
        CBAJA.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {NidAcceso, NombreAcceso, CBAJA})
        Me.cmbTipoArchivoAcceso.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.cmbTipoArchivoAcceso.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.cmbTipoArchivoAcceso.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance79.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance79.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance79.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipoArchivoAcceso.DisplayLayout.GroupByBox.Appearance = Appearance79
        Appearance80.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipoArchivoAcceso.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance80
        Me.cmbTipoArchivoAcceso.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Appearance81.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance81.BackColor2 = System.Drawing.SystemColors.Control
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance81.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbTipoArchivoAcceso.DisplayLayout.GroupByBox.PromptAppearance = Appearance81
        Me.cmbTipoArchivoAcceso.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbTipoArchivoAcceso.DisplayLayout.MaxRowScrollRegions = 1
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Appearance82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.ActiveCellAppearance = Appearance82
        Appearance83.BackColor = System.Drawing.SystemColors.Highlight
        Appearance83.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.ActiveRowAppearance = Appearance83
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance84.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.CardAreaAppearance = Appearance84
        Appearance85.BorderColor = System.Drawing.Color.Silver
        Appearance85.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.CellAppearance = Appearance85
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.CellPadding = 0
        Appearance86.BackColor = System.Drawing.SystemColors.Control
        Appearance86.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance86.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance86.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.GroupByRowAppearance = Appearance86
        Appearance87.TextHAlignAsString = "Left"
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.HeaderAppearance = Appearance87
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance88.BackColor = System.Drawing.SystemColors.Window
        Appearance88.BorderColor = System.Drawing.Color.Silver
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.RowAppearance = Appearance88
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance89.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbTipoArchivoAcceso.DisplayLayout.Override.TemplateAddRowAppearance = Appearance89
        Me.cmbTipoArchivoAcceso.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbTipoArchivoAcceso.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbTipoArchivoAcceso.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbTipoArchivoAcceso.DisplayMember = "NOMBRE"
        Me.cmbTipoArchivoAcceso.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.cmbTipoArchivoAcceso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoArchivoAcceso.Location = New System.Drawing.Point(5, 158)
        Me.cmbTipoArchivoAcceso.Name = "cmbTipoArchivoAcceso"
        Me.cmbTipoArchivoAcceso.Size = New System.Drawing.Size(121, 22)
        Me.cmbTipoArchivoAcceso.TabIndex = 41
        Me.cmbTipoArchivoAcceso.Tag = ""
        Me.cmbTipoArchivoAcceso.ValueMember = "NID"
        Me.cmbTipoArchivoAcceso.Visible = False
        '
        'TIPOARCHIVOACCESOBindingSource
        '
        Me.TIPOARCHIVOACCESOBindingSource.DataMember = "TIPOARCHIVO_ACCESO"
        Me.TIPOARCHIVOACCESOBindingSource.DataSource = Me.Catalogos
        '
        'btnBorrarArchivos
        '
        Appearance90.Image = Global.VALMELIX.My.Resources.Resources.boton_quitar_16
        Appearance90.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarArchivos.Appearance = Appearance90
        Me.btnBorrarArchivos.Location = New System.Drawing.Point(8, 35)
        Me.btnBorrarArchivos.Name = "btnBorrarArchivos"
        Me.btnBorrarArchivos.Size = New System.Drawing.Size(28, 26)
        Me.btnBorrarArchivos.TabIndex = 40
        '
        'btnLocalizarArchivo
        '
        Appearance91.BackColor = System.Drawing.Color.Transparent
        Appearance91.Image = Global.VALMELIX.My.Resources.Resources.boton_agregar_16
        Appearance91.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.boton_agregar_disabled16
        Me.btnLocalizarArchivo.Appearance = Appearance91
        Me.btnLocalizarArchivo.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnLocalizarArchivo.Location = New System.Drawing.Point(8, 5)
        Me.btnLocalizarArchivo.Name = "btnLocalizarArchivo"
        Me.btnLocalizarArchivo.Size = New System.Drawing.Size(28, 26)
        Me.btnLocalizarArchivo.TabIndex = 39
        '
        'gridArchivos
        '
        Me.gridArchivos.DataSource = Me.ARCHIVOSBindingSource
        Appearance92.BackColor = System.Drawing.Color.White
        Appearance92.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance92.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridArchivos.DisplayLayout.AddNewBox.Appearance = Appearance92
        Me.gridArchivos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance93.ImageBackground = CType(resources.GetObject("Appearance93.ImageBackground"), System.Drawing.Image)
        Appearance93.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance93.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance93.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance93
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridArchivos.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance94.BackColor = System.Drawing.Color.White
        Me.gridArchivos.DisplayLayout.Appearance = Appearance94
        NidM.Header.VisiblePosition = 0
        NidM.Hidden = True
        ArchivoM.Header.VisiblePosition = 1
        ArchivoM.Hidden = True
        NOMBREM.Header.VisiblePosition = 2
        NOMBREM.Width = 701
        DESCRIPCION.Header.VisiblePosition = 3
        DESCRIPCION.Hidden = True
        LONGITUD.Header.VisiblePosition = 4
        LONGITUD.Hidden = True
        UltraGridBand4.Columns.AddRange(New Object() {NidM, ArchivoM, NOMBREM, DESCRIPCION, LONGITUD})
        Me.gridArchivos.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Appearance95.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance95.FontData.Name = "Arial"
        Appearance95.FontData.SizeInPoints = 8.0!
        Appearance95.ForeColor = System.Drawing.Color.White
        Appearance95.TextHAlignAsString = "Right"
        Me.gridArchivos.DisplayLayout.CaptionAppearance = Appearance95
        Me.gridArchivos.DisplayLayout.ColScrollRegions.Add(ColScrollRegion1)

    End Sub

End Class
