' Loads reference catalogs from the WSEDIV2Catalogos web service into the shared Catalogos
' dataset, with one private loader per table. Each loader calls the service once and, when it gets
' an array back, empties its table and copies the rows in while stepping pbarProgresoIndividual.
' The company-list loaders also send a ValidaUsuario built from Mod_valmelix.PAR_DatosUsuario and
' pass each field through DesEncriptado with pVariantePassword. On the form, a master checkbox
' checks or clears the other checkboxes together. The manual update button resets the
' catalog-update flag in configuracion.xml when the update message is showing, then calls
' actualizaCatalogo.
Imports VALMELIX.WSEDIV2Catalogos

Partial Public Class ConsultaCatalogos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed dataset that every loader writes into. Each loader replaces only its own table, so the
    ''' tables can be refreshed independently.
    ''' </summary>
    Dim dsc As Catalogos
    ''' <summary>
    ''' Declared without a type, so it is an Object. Its value is passed unchanged as the second
    ''' argument to every DesEncriptado call in the company loaders.
    ''' </summary>
    Dim pVariantePassword
    Friend WithEvents pbarProgresoGeneral As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents chkSeleccion As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Per-catalog progress bar. Each loader resets its Maximum, Value and Step before adding rows,
    ''' so it shows only the catalog currently loading.
    ''' </summary>
    Friend WithEvents pbarProgresoIndividual As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents lblUpdateMessage As Infragistics.Win.Misc.UltraLabel

#Region "Metodos"


    ''' <summary>
    ''' Fills EMP_PILOTOS from the company list that the service returns for argument "8". If the
    ''' call fails or returns Nothing, the existing table contents are left as they are.
    ''' </summary>
    Private Sub emp_pilotos()
        Dim i As Integer
        Dim emp() As Empresas = Nothing
        ' The service receives the logged-in user's company, user ids and patente, all copied from
        ' the module-level PAR_DatosUsuario.
        Dim valUsr As New WSEDIV2Catalogos.ValidaUsuario
        Try
            With valUsr
                .NEmpresa = Mod_valmelix.PAR_DatosUsuario.NEmpresa
                .nidempresa = Mod_valmelix.PAR_DatosUsuario.nidempresa
                .nidusuario = Mod_valmelix.PAR_DatosUsuario.nidusuario
                .NUsuario = Mod_valmelix.PAR_DatosUsuario.NUsuario
                .patente = Mod_valmelix.PAR_DatosUsuario.patente
            End With
            ' The bounds are 1 To 1, so the service is asked exactly once. Exit For only ends that
            ' single pass early.
            For i = 1 To 1
                Try
                    ' This call differs from the ones in emp_remolcadores and navieras only in
                    ' this second argument ("9" and "11" there).
                    emp = WS_WSEDIV2Catalogos.Empresas(valUsr, "8")
                    If Not emp Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    ' Resetting emp to Nothing makes the fill block below skip, so a failed call
                    ' shows one message and keeps the previous rows.
                    emp = Nothing
                    MessageBox.Show("Problema con el catalogo de pilotos")
                End Try
            Next
            If Not emp Is Nothing Then
                ' Clear removes all rows, and AcceptChanges then leaves the table with no pending
                ' changes before the new rows arrive.
                Me.dsc.EMP_PILOTOS.Clear()
                Me.dsc.EMP_PILOTOS.AcceptChanges()
                ' The bar runs from 0 to Length - 1 and steps once per row. For example, 5
                ' companies give Maximum 4, and the bar reaches its end by the fourth row.
                pbarProgresoIndividual.Maximum = emp.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To emp.Length - 1
                    ' The nid, nombre and recinto values each go through DesEncriptado with the
                    ' same pVariantePassword before they are stored.
                    Me.dsc.EMP_PILOTOS.AddEMP_PILOTOSRow(DesEncriptado(emp(i).nid, Me.pVariantePassword), _
                                               DesEncriptado(emp(i).nombre, Me.pVariantePassword), _
                                               DesEncriptado(emp(i).recinto, Me.pVariantePassword))

                    pbarProgresoIndividual.PerformStep()
                    ' Committing after every row means each added row is marked Unchanged as soon
                    ' as it is inserted.
                    Me.dsc.EMP_PILOTOS.AcceptChanges()
                Next
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de pilotos")
            ' The label sits directly before End Sub, so this jump just returns after the message.
            GoTo jmp
        End Try
jmp:
    End Sub
    ''' <summary>
    ''' Same flow as emp_pilotos, but uses service argument "9" and fills EMP_REMOLCADORES. It also
    ''' adds one final AcceptChanges after the loop.
    ''' </summary>
    Private Sub emp_remolcadores()
        Dim i As Integer
        Dim emp() As Empresas = Nothing
        Dim valUsr As New WSEDIV2Catalogos.ValidaUsuario
        Try
            With valUsr
                .NEmpresa = Mod_valmelix.PAR_DatosUsuario.NEmpresa
                .nidempresa = Mod_valmelix.PAR_DatosUsuario.nidempresa
                .nidusuario = Mod_valmelix.PAR_DatosUsuario.nidusuario
                .NUsuario = Mod_valmelix.PAR_DatosUsuario.NUsuario
                .patente = Mod_valmelix.PAR_DatosUsuario.patente
            End With
            For i = 1 To 1
                Try
                    emp = WS_WSEDIV2Catalogos.Empresas(valUsr, "9")
                    If Not emp Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    emp = Nothing
                    MessageBox.Show("Problema con el catalogo de remolques")
                End Try
            Next
            If Not emp Is Nothing Then
                Me.dsc.EMP_REMOLCADORES.Clear()
                Me.dsc.EMP_REMOLCADORES.AcceptChanges()
                pbarProgresoIndividual.Maximum = emp.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To emp.Length - 1
                    Me.dsc.EMP_REMOLCADORES.AddEMP_REMOLCADORESRow(DesEncriptado(emp(i).nid, Me.pVariantePassword), _
                                                DesEncriptado(emp(i).nombre, Me.pVariantePassword), _
                                                DesEncriptado(emp(i).recinto, Me.pVariantePassword))

                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.EMP_REMOLCADORES.AcceptChanges()
                Next
                Me.dsc.EMP_REMOLCADORES.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de remolques")
            GoTo jmp
        End Try
jmp:
    End Sub
    ''' <summary>
    ''' Fills MANIOBRISTAS. This call takes no ValidaUsuario, and maniobrista, nom_corto and
    ''' nom_largo are stored exactly as received, without DesEncriptado.
    ''' </summary>
    Private Sub maniobristas()
        Dim i As Integer
        Dim mani() As WSEDIV2Catalogos.Maniobristas = Nothing
        Try
            For i = 1 To 1
                Try
                    mani = WS_WSEDIV2Catalogos.Maniobristas
                    If Not mani Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    mani = Nothing
                    MessageBox.Show("Problema con el catalogo de maniobristas")
                End Try
            Next
            If Not mani Is Nothing Then
                Me.dsc.MANIOBRISTAS.Clear()
                Me.dsc.MANIOBRISTAS.AcceptChanges()
                pbarProgresoIndividual.Maximum = mani.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To mani.Length - 1
                    Me.dsc.MANIOBRISTAS.AddMANIOBRISTASRow(mani(i).maniobrista, mani(i).nom_corto, mani(i).nom_largo)
                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.MANIOBRISTAS.AcceptChanges()
                Next
                Me.dsc.MANIOBRISTAS.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de maniobristas")
            GoTo jmp
        End Try
jmp:
    End Sub
    ''' <summary>
    ''' Fills MARCAS with the marca code and desc_marca as received. A failed call keeps the old
    ''' rows and shows a message.
    ''' </summary>
    Private Sub marcas()
        Dim i As Integer
        Dim mar() As WSEDIV2Catalogos.Marca = Nothing
        Try
            For i = 1 To 1
                Try
                    mar = WS_WSEDIV2Catalogos.Marca
                    If Not mar Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    mar = Nothing
                    MessageBox.Show("Problema con el catalogo de marcas")
                End Try
            Next
            If Not mar Is Nothing Then
                Me.dsc.MARCAS.Clear()
                Me.dsc.MARCAS.AcceptChanges()
                pbarProgresoIndividual.Maximum = mar.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To mar.Length - 1
                    Me.dsc.MARCAS.AddMARCASRow(mar(i).marca, mar(i).desc_marca)
                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.MARCAS.AcceptChanges()
                Next
                Me.dsc.MARCAS.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de marcas")
            GoTo jmp
        End Try
jmp:
    End Sub
    ''' <summary>
    ''' Company loader for service argument "11". Unlike the other two company loaders, its third
    ''' stored column is sip_naviera, not recinto.
    ''' </summary>
    Private Sub navieras()
        Dim i As Integer
        Dim emp() As Empresas = Nothing
        Dim valUsr As New WSEDIV2Catalogos.ValidaUsuario
        Try
            With valUsr
                .NEmpresa = Mod_valmelix.PAR_DatosUsuario.NEmpresa
                .nidempresa = Mod_valmelix.PAR_DatosUsuario.nidempresa
                .nidusuario = Mod_valmelix.PAR_DatosUsuario.nidusuario
                .NUsuario = Mod_valmelix.PAR_DatosUsuario.NUsuario
                .patente = Mod_valmelix.PAR_DatosUsuario.patente
            End With
            For i = 1 To 1
                Try
                    emp = WS_WSEDIV2Catalogos.Empresas(valUsr, "11")
                    If Not emp Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    emp = Nothing
                    MessageBox.Show("Problema con el catalogo de navieras")
                End Try
            Next
            If Not emp Is Nothing Then
                Me.dsc.NAVIERAS.Clear()
                Me.dsc.NAVIERAS.AcceptChanges()
                pbarProgresoIndividual.Maximum = emp.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To emp.Length - 1
                    Me.dsc.NAVIERAS.AddNAVIERASRow(DesEncriptado(emp(i).nid, Me.pVariantePassword), _
                                                DesEncriptado(emp(i).nombre, Me.pVariantePassword), _
                                                DesEncriptado(emp(i).sip_naviera, Me.pVariantePassword))

                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.NAVIERAS.AcceptChanges()
                Next
                Me.dsc.NAVIERAS.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de navieras")
            GoTo jmp
        End Try
jmp:

    End Sub
    Private Sub puertoSam3()
    End Sub

    ''' <summary>
    ''' Fills PILOTOS from the service's Pilotos list (piloto, nompiloto). This is a separate source
    ''' and table from the EMP_PILOTOS company list above.
    ''' </summary>
    Private Sub pilotos()
        Dim i As Integer
        Dim pilt() As WSEDIV2Catalogos.Piloto = Nothing
        Try
            For i = 1 To 1
                Try
                    pilt = WS_WSEDIV2Catalogos.Pilotos
                    If Not pilt Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    pilt = Nothing
                    MessageBox.Show("Problema con el catalogo de pilotos")
                End Try
            Next
            If Not pilt Is Nothing Then
                Me.dsc.PILOTOS.Clear()
                Me.dsc.PILOTOS.AcceptChanges()
                pbarProgresoIndividual.Maximum = pilt.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To pilt.Length - 1
                    Me.dsc.PILOTOS.AddPILOTOSRow(pilt(i).piloto, pilt(i).nompiloto)
                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.PILOTOS.AcceptChanges()
                Next
                Me.dsc.PILOTOS.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de pilotos")
            GoTo jmp
        End Try
jmp:
    End Sub
    ''' <summary>
    ''' Fills REMOLCADORES with remolcador and nomremolcador as received.
    ''' </summary>
    Private Sub remolcadores()
        Dim i As Integer
        Dim [rem]() As WSEDIV2Catalogos.Remolcador = Nothing
        Try
            For i = 1 To 1
                Try
                    [rem] = WS_WSEDIV2Catalogos.Remolcadores
                    If Not [rem] Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    ' This inner catch shows no message, so a failed service call here only leaves
                    ' the old rows in place without telling the user.
                    [rem] = Nothing
                End Try
            Next
            If Not [rem] Is Nothing Then
                Me.dsc.REMOLCADORES.Clear()
                Me.dsc.REMOLCADORES.AcceptChanges()
                pbarProgresoIndividual.Maximum = [rem].Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To [rem].Length - 1
                    Me.dsc.REMOLCADORES.AddREMOLCADORESRow([rem](i).remolcador, [rem](i).nomremolcador)
                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.REMOLCADORES.AcceptChanges()
                Next
                Me.dsc.REMOLCADORES.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de remolcadores")
            GoTo jmp
        End Try
jmp:
    End Sub
    ''' <summary>
    ''' Fills ROLESUSUARIO with nid, nombre and cbaja from the service's Rol array.
    ''' </summary>
    Private Sub rolesusuario()
        Dim i As Integer
        Dim rol() As WSEDIV2Catalogos.Rol = Nothing
        Try
            For i = 1 To 1
                Try
                    rol = WS_WSEDIV2Catalogos.RolesUsuario
                    If Not rol Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    rol = Nothing
                    MessageBox.Show("Problema con el catalogo de rolesUsuario")
                End Try
            Next
            If Not rol Is Nothing Then
                Me.dsc.ROLESUSUARIO.Clear()
                Me.dsc.ROLESUSUARIO.AcceptChanges()
                pbarProgresoIndividual.Maximum = rol.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To rol.Length - 1
                    Me.dsc.ROLESUSUARIO.AddROLESUSUARIORow(rol(i).nid, rol(i).nombre, rol(i).cbaja)
                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.ROLESUSUARIO.AcceptChanges()
                Next
                Me.dsc.ROLESUSUARIO.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de rolesUsuario")
            GoTo jmp
        End Try
jmp:

    End Sub
    ''' <summary>
    ''' Uses the same Rol element type as rolesusuario but a different service call, and fills
    ''' ROLESEMPRESA instead.
    ''' </summary>
    Private Sub rolesempresa()
        Dim i As Integer
        Dim roe() As WSEDIV2Catalogos.Rol = Nothing
        Try
            For i = 1 To 1
                Try
                    roe = WS_WSEDIV2Catalogos.RolesEmpresa
                    If Not roe Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    roe = Nothing
                    MessageBox.Show("Problema con el catalogo de rolesEmpresa")
                End Try
            Next
            If Not roe Is Nothing Then
                Me.dsc.ROLESEMPRESA.Clear()
                Me.dsc.ROLESEMPRESA.AcceptChanges()
                pbarProgresoIndividual.Maximum = roe.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To roe.Length - 1
                    Me.dsc.ROLESEMPRESA.AddROLESEMPRESARow(roe(i).nid, roe(i).nombre, roe(i).cbaja)
                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.ROLESEMPRESA.AcceptChanges()
                Next
                Me.dsc.ROLESEMPRESA.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de rolesEmpresa")
            GoTo jmp
        End Try
jmp:
    End Sub
    ''' <summary>
    ''' Fills TIPOS_CONTENEDOR with six values per entry: the type code and description, the m3 code
    ''' and description, tara and capacidad.
    ''' </summary>
    Private Sub tiposContenedor()
        Dim i As Integer
        Dim tcont() As WSEDIV2Catalogos.TipoContenedor = Nothing
        Try
            For i = 1 To 1
                Try
                    tcont = WS_WSEDIV2Catalogos.Tipos_Contenedor
                    If Not tcont Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    tcont = Nothing
                    MessageBox.Show("Problema con el catalogo de tiposContendor")
                End Try
            Next
            If Not tcont Is Nothing Then
                Me.dsc.TIPOS_CONTENEDOR.Clear()
                Me.dsc.TIPOS_CONTENEDOR.AcceptChanges()
                pbarProgresoIndividual.Maximum = tcont.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1
                For i = 0 To tcont.Length - 1
                    Me.dsc.TIPOS_CONTENEDOR.AddTIPOS_CONTENEDORRow(tcont(i).tipocont, tcont(i).desctipocont, tcont(i).tipocontm3, _
                                                            tcont(i).desctipocontm3, tcont(i).tara, tcont(i).capacidad)
                    pbarProgresoIndividual.PerformStep()
                    Me.dsc.TIPOS_CONTENEDOR.AcceptChanges()
                Next
                Me.dsc.TIPOS_CONTENEDOR.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de tiposContendor")
            GoTo jmp
        End Try
jmp:
    End Sub

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Sets FCatalogos to Nothing, so code that reads FCatalogos no longer reaches this closed form
    ''' through it.
    ''' </summary>
    Private Sub FrmCatalogos_FormClosed(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FCatalogos = Nothing
    End Sub
    ''' <summary>
    ''' Resets the general progress bar to 0 with step 1, then checks every catalog checkbox.
    ''' </summary>
    Private Sub FrmCatalogos_Load(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles MyBase.Load
        Me.pbarProgresoGeneral.Value = 0
        Me.pbarProgresoGeneral.Step = 1
        ' If the box is unchecked, setting Checked raises CheckedChanged, which already calls
        ' seleccion. The explicit call below covers the case where it was already True and no
        ' event fires.
        Me.chkSeleccion.Checked = True
        seleccion()
    End Sub
    ''' <summary>
    ''' Each click on the master box copies its new state to the other checkboxes.
    ''' </summary>
    Private Sub chkSeleccion_CheckedChanged(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) Handles chkSeleccion.CheckedChanged
        seleccion()
    End Sub
    ''' <summary>
    ''' Copies chkSeleccion.Checked to every other CheckBox it finds, then shows any exception's
    ''' message in a message box.
    ''' </summary>
    Private Sub seleccion()
        Try
            Dim chkEvalua As CheckBox
            ' Only controls one level deep are searched: checkboxes placed directly inside a
            ' top-level control. Deeper nesting, or a checkbox placed directly on the form, is not
            ' reached.
            For Each control As Control In Me.Controls
                For Each subcontrol As Control In control.Controls
                    If TypeOf subcontrol Is CheckBox Then
                        chkEvalua = CType(subcontrol, CheckBox)
                        ' The master box is excluded by Name, so renaming it in the designer would
                        ' make it overwrite itself.
                        If chkEvalua.Name <> "chkSeleccion" Then
                            chkEvalua.Checked = chkSeleccion.Checked
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Counts checked checkboxes with the same one-level search that seleccion uses.
    ''' </summary>
    Private Function catalogosSeleccionados() As Integer
        Dim catalogos As Integer = 0
        Try
            Dim chkEvalua As CheckBox
            For Each control As Control In Me.Controls
                For Each subcontrol As Control In control.Controls
                    If TypeOf subcontrol Is CheckBox Then
                        chkEvalua = CType(subcontrol, CheckBox)
                        ' No box is excluded by name here. For example, three catalog boxes
                        ' checked plus a checked chkSeleccion in the same container return 4.
                        If chkEvalua.Checked Then
                            catalogos += 1
                        End If
                    End If
                Next
            Next
            Return catalogos
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
            ' Any exception is shown to the user and the result becomes 0, so callers cannot tell
            ' a failure apart from no checked boxes.
            Return 0
        End Try
    End Function
#End Region


    ''' <summary>
    ''' Rewrites configuracion.xml in the startup folder so that requiereActualizarCatalogos becomes
    ''' "0", keeping the other six settings from the file's first actualizaciones row.
    ''' </summary>
    Private Sub actualizaConfiguracion()
        Dim dsParams As DS_configuracion = New DS_configuracion
        Dim drParams As DataRow
        Dim dbpParams() As DataRow
        Dim aCadena(6) As String
        Dim aXmlpath As String = Application.StartupPath + "\configuracion.xml"

        dsParams.ReadXml(aXmlpath)
        dbpParams = dsParams.actualizaciones.Select
        ' Requires the file to hold at least one actualizaciones row. Otherwise indexing element 0
        ' throws, and nothing here catches it.
        drParams = dbpParams(0)
        aCadena(0) = drParams("tiposervicio").ToString
        aCadena(1) = drParams("ubicacionExterna").ToString
        aCadena(2) = drParams("ubicacionInterna").ToString
        aCadena(3) = drParams("requiereActualizarCatalogos").ToString
        aCadena(4) = drParams("validarfiel").ToString
        aCadena(5) = drParams("validareconomia").ToString
        aCadena(6) = drParams("actualizador").ToString

        dsParams.actualizaciones.Clear()
        dsParams.actualizaciones.AcceptChanges()
        ' The table is rebuilt as a single row. Index 3 is written as "0" instead of the value
        ' read, and any rows after the first are dropped from the saved file.
        dsParams.actualizaciones.AddactualizacionesRow(aCadena(0), aCadena(1), aCadena(2), "0", aCadena(4), aCadena(5), aCadena(6))
        dsParams.actualizaciones.AcceptChanges()
        dsParams.AcceptChanges()

        ' Writes back to the same path that was read, replacing the file.
        dsParams.WriteXml(Application.StartupPath + "\configuracion.xml")
        dsParams = Nothing
    End Sub

    ''' <summary>
    ''' Starts the full manual refresh.
    ''' </summary>
    Private Sub btnActualizar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualizar2.Click
        'Boton para tomar la actualización manual 
        Call actalizaciontotal()
    End Sub

    ''' <summary>
    ''' Resets the update flag only when the update message is showing. actualizaCatalogo runs in
    ''' both cases.
    ''' </summary>
    Private Sub actalizaciontotal()
        ' A visible lblUpdateMessage is the only trigger for hiding it through
        ' InitBasicDrawFilterLabel(False) and clearing the requiereActualizarCatalogos setting.
        If lblUpdateMessage.Visible = True Then
            Me.InitBasicDrawFilterLabel(False)
            Call actualizaConfiguracion()
        End If
        ' Runs after the optional configuration step, so the flag is already cleared on disk
        ' before the catalogs are refreshed.
        actualizaCatalogo()

    End Sub

End Class
