' Handles the detail grids and header of a vessel-operation form: deleting detail rows, starting a
' new record, and filling the form from web services. A new record clears the controls and the
' DataSet DS_OperacionBuques and sets vTransaccion to "I". mostrarDatos loads an existing record:
' it refills the header, sets vTransaccion to "U" and rebuilds the four detail tables DETGRAL,
' DETCONT, DETVEHICULOS and TIEMPO. Leaving the voyage box with a positive value looks the voyage
' up and fills the vessel name, id and secondary data. The delete buttons check their grid before
' Quitar_Detalle removes the active row and commits the removal in the matching table.
Imports System.Data.DataRow
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics
Imports Infragistics.Win
Imports Microsoft.Win32.RegistryKey
Imports System.Data.SqlClient

Partial Public Class BuquesOperacionBuques
    Inherits System.Windows.Forms.Form

#Region "Operaciones para Detalles"

    ''' <summary>
    ''' Deletes the active row of the grid tied to pTipoCarga, then calls AcceptChanges on that
    ''' grid's table. The row therefore leaves the table outright instead of staying in the Deleted
    ''' state, and any other pending change in that table is committed too. ActiveRow must be set,
    ''' which the button handlers check first; a pTipoCarga matching no case does nothing.
    ''' </summary>
    Private Sub Quitar_Detalle(ByVal pTipoCarga As String)
        Select Case pTipoCarga
            Case PAR_ControlMensajes.PlaneacionCargaContenedor
                ' The grid deletes the table row its active row shows, also when the grid is sorted
                ' and its row index is no longer the DataTable position.
                GridContenedores.ActiveRow.Delete(False)
                DS_OperacionBuques.DETCONT.AcceptChanges()
            Case PAR_ControlMensajes.PlaneacionCargaSuelta
                GridCargaSuelta.ActiveRow.Delete(False)
                DS_OperacionBuques.DETGRAL.AcceptChanges()
            Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                GridVehiculos.ActiveRow.Delete(False)
                DS_OperacionBuques.DETVEHICULOS.AcceptChanges()
            Case PAR_ControlMensajes.PlaneacionEquipos
                GridInterrupciones.ActiveRow.Delete(False)
                DS_OperacionBuques.TIEMPO.AcceptChanges()
        End Select
    End Sub
    ''' <summary>
    ''' Checking the grid row count first means an empty grid shows a message instead of reaching
    ''' the delete.
    ''' </summary>
    Private Sub BtnBorrarCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBorrarCont.Click
        If GridContenedores.Rows.Count > 0 Then
            ' A grid with rows can still have no active row, and ActiveRow would then be Nothing
            ' inside Quitar_Detalle, so the user is asked to select one instead.
            If GridContenedores.ActiveRow Is Nothing Then
                System.Windows.Forms.MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            Quitar_Detalle(PAR_ControlMensajes.PlaneacionCargaContenedor)
        Else
            System.Windows.Forms.MessageBox.Show("No tienes Registro")
        End If

    End Sub

    ''' <summary>
    ''' Same two checks as the container button, applied to the vehicle grid and, through
    ''' Quitar_Detalle, the DETVEHICULOS table.
    ''' </summary>
    Private Sub BtnBorrarVeh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBorrarVeh.Click
        If GridVehiculos.Rows.Count > 0 Then
            If GridVehiculos.ActiveRow Is Nothing Then
                System.Windows.Forms.MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            Quitar_Detalle(PAR_ControlMensajes.PlaneacionCargaVehiculos)
        Else
            System.Windows.Forms.MessageBox.Show("No tienes Registro")
        End If
    End Sub

    ''' <summary>
    ''' Same checks for the interruptions grid; it passes PlaneacionEquipos, which Quitar_Detalle
    ''' maps to the TIEMPO table.
    ''' </summary>
    Private Sub BtnBorrarInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBorrarInt.Click
        If GridInterrupciones.Rows.Count > 0 Then
            If GridInterrupciones.ActiveRow Is Nothing Then
                System.Windows.Forms.MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            Quitar_Detalle(PAR_ControlMensajes.PlaneacionEquipos)
        Else
            System.Windows.Forms.MessageBox.Show("No tienes Registro")
        End If
    End Sub

#End Region
#Region "Funciones"
    ''' <summary>
    ''' Looks up the voyage typed in txtViaje through buquesProgramadosPorBuque with the flag "V".
    ''' When the service returns an array, its first element fills the vessel name and id, and its
    ''' naviera and muelle go to mostrarDatosSecundarios.
    ''' </summary>
    Private Function validaExistenciaDeViaje() As Boolean
        Dim _verificacion As Boolean
        Dim totLista As Collection
        Dim _listaDeArpttsEnMaster As Collection
        Dim arrayDatosValidados As WSEDIV2Catalogos.Programados()


        totLista = New Collection
        _listaDeArpttsEnMaster = New Collection

        arrayDatosValidados = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(txtViaje.Value.ToString(), "V")

        ' A Nothing result leaves the vessel fields as they were.
        If Not arrayDatosValidados Is Nothing Then
            txtBuque.Value = arrayDatosValidados(0).nombuque
            txtIdBuque.Value = arrayDatosValidados(0).buque
            mostrarDatosSecundarios(arrayDatosValidados(0).naviera, arrayDatosValidados(0).muelle)

        End If
        validaExistenciaDeViaje = _verificacion
    End Function
#End Region

    Private Sub tlbarBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnNuevo.Click
        Nuevo_Registro()
    End Sub
    ''' <summary>
    ''' Resets the form for an insert: controls and toolbar are reset first, both operation dates
    ''' start at the current time, and capture is opened in the Nuevo state.
    ''' </summary>
    Private Sub Nuevo_Registro()

        limpiarControles(Me)
        habilitaBotonesSinFirma(PAR_ControlMensajes.BarraControlNuevo, Me)

        dtpFecFinOp.Value = Now
        dtpFecIniOp.Value = Now

        ' Clear followed by AcceptChanges leaves every table of the DataSet empty with no pending
        ' changes, so all detail grids start blank.
        DS_OperacionBuques.Clear()
        DS_OperacionBuques.AcceptChanges()
        ' "I" marks the record as an insert; mostrarDatos switches it to "U" when an existing
        ' record is loaded.
        vTransaccion = "I"

        habilitarDeshabilitarCaptura(enumEstadoDeDocumento.Nuevo)

    End Sub

    ''' <summary>
    ''' Nuevo opens the header lookups, the traffic combo, the voyage box and both date pickers,
    ''' plus the grids and the btnAgregar and btnBorrar controls. NuevoAGuardar opens only the grids
    ''' and those buttons. Any other state changes nothing, so every control keeps its current
    ''' state.
    ''' </summary>
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As enumEstadoDeDocumento)
        If penEstadoDeDocto = enumEstadoDeDocumento.Nuevo Then

            btnBuscarViaje.Enabled = True
            btnBuscarNaviera.Enabled = True
            btnBuscarMuelles.Enabled = True
            btnBuscarManiobrista.Enabled = True
            CmbTrafico.Enabled = True
            txtViaje.Enabled = True
            dtpFecFinOp.Enabled = True
            dtpFecIniOp.Enabled = True
            HabilitaDeshabilitaGrids(Me, True)
            habilitaDeshabilitaControlesPorNombre(Me, True, "btnAgregar")
            habilitaDeshabilitaControlesPorNombre(Me, True, "btnBorrar")
        End If
        If penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar Then
            HabilitaDeshabilitaGrids(Me, True)
            habilitaDeshabilitaControlesPorNombre(Me, True, "btnAgregar")
            habilitaDeshabilitaControlesPorNombre(Me, True, "btnBorrar")

        End If
    End Sub
    ''' <summary>
    ''' Loads vessel pNidBuque from EstadisticaConsulta, filtered by the user's sip_maniobrista, and
    ''' uses only the first returned element. Header fields are copied first; then each detail table
    ''' is cleared and rebuilt from its array, with pNidBuque as the first column and Nothing
    ''' entries skipped. Any exception is swallowed, leaving whatever was filled so far and skipping
    ''' the grid and button updates at the end.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal pNidBuque As Long = 0)
        Dim i As Integer
        Dim _wsEdiEstadisticaConsulta As WSEDIV2ControlEJB.ClsEncoper()
        Dim _contador As Integer = 0
        Dim _indice As Integer = 0
        Dim _textoVia As String

        Try

            ' The loop runs once, since _indice goes from 1 to 1, so the service is called a
            ' single time.
            For _indice = 1 To 1

                _wsEdiEstadisticaConsulta = WS_WSEDIV2ControlEJB.EstadisticaConsulta(1, pNidBuque, "", "", PAR_DatosUsuario.sip_maniobrista)

                If (Not _wsEdiEstadisticaConsulta Is Nothing) Then
                    Exit For
                End If

            Next

            If _wsEdiEstadisticaConsulta IsNot Nothing Then
                With _wsEdiEstadisticaConsulta(_contador)
                    txtBuque.Text = .nombuque

                    txtViaje.Text = .vid
                    txtIdManiobrista.Text = .maniobrista
                    txtIdMuelle.Text = .muelle
                    txtIdNaviera.Text = .naviera
                    txtNaviera.Text = .nomnaviera
                    txtManiobrista.Text = .nommaniobrista
                    txtMuelle.Text = .nommuelle
                    CmbTrafico.Value = .trafico
                    dtpFecFinOp.Value = .finop
                    dtpFecIniOp.Value = .inicioop
                    ' Marks the loaded record as an update, as opposed to the "I" set by
                    ' Nuevo_Registro.
                    vTransaccion = "U"

                    DS_OperacionBuques.DETGRAL.Clear()
                    DS_OperacionBuques.DETGRAL.AcceptChanges()

                    If .detopergral IsNot Nothing Then
                        For i = 0 To .detopergral.Length - 1
                            If (.detopergral(i)) IsNot Nothing Then
                                ' AcceptChanges after each add keeps the loaded rows Unchanged, so
                                ' they do not count as added rows among the DataSet's pending
                                ' changes; the same pattern repeats for the other three tables.
                                DS_OperacionBuques.DETGRAL.AddDETGRALRow(pNidBuque, .detopergral(i).cveproducto, .detopergral(i).cantidad, .detopergral(i).embalaje, .detopergral(i).toneladas, .detopergral(i).cveequipo, .detopergral(i).cantidadeq, .detopergral(i).via, .detopergral(i).nomproducto, .detopergral(i).nomembalaje, .detopergral(i).nomequipo, .detopergral(i).nomvia, .detopergral(i).idencabezado)
                                DS_OperacionBuques.DETGRAL.AcceptChanges()
                            End If
                        Next
                    End If

                    DS_OperacionBuques.DETCONT.Clear()
                    DS_OperacionBuques.DETCONT.AcceptChanges()
                    If .detopercont IsNot Nothing Then
                        For i = 0 To .detopercont.Length - 1
                            If (.detopercont(i)) IsNot Nothing Then
                                _textoVia = .detopercont(i).nomvia
                                DS_OperacionBuques.DETCONT.AddDETCONTRow(pNidBuque, .detopercont(i).cantidad, .detopercont(i).capacidad, .detopercont(i).estadoconte, .detopercont(i).peso, .detopercont(i).cveequipo, .detopercont(i).cantidadeq, .detopercont(i).via, .detopercont(i).nomequipo, .detopercont(i).nomvia, .detopercont(i).idencabezado)
                                DS_OperacionBuques.DETCONT.AcceptChanges()
                            End If

                        Next
                    End If

                    DS_OperacionBuques.DETVEHICULOS.Clear()
                    DS_OperacionBuques.DETVEHICULOS.AcceptChanges()

                    If .detvehiculos IsNot Nothing Then
                        For i = 0 To .detvehiculos.Length - 1
                            If (.detvehiculos(i)) IsNot Nothing Then
                                DS_OperacionBuques.DETVEHICULOS.AddDETVEHICULOSRow(pNidBuque, .detvehiculos(i).cantidad, .detvehiculos(i).marca, .detvehiculos(i).modelo, .detvehiculos(i).peso, .detvehiculos(i).cveequipo, .detvehiculos(i).cantidadeq, .detvehiculos(i).via, .detvehiculos(i).nomequipo, .detvehiculos(i).nomvia, .detvehiculos(i).nommarca, .detvehiculos(i).nommodelo, .detvehiculos(i).idencabezado)
                                DS_OperacionBuques.DETVEHICULOS.AcceptChanges()
                            End If
                        Next
                    End If

                    DS_OperacionBuques.TIEMPO.Clear()
                    DS_OperacionBuques.TIEMPO.AcceptChanges()

                    If .detopertiempos IsNot Nothing Then
                        For i = 0 To .detopertiempos.Length - 1
                            If (.detopertiempos(i)) IsNot Nothing Then
                                DS_OperacionBuques.TIEMPO.AddTIEMPORow(pNidBuque, .detopertiempos(i).tiempo, .detopertiempos(i).tiposuceso, .detopertiempos(i).cvedemora, .detopertiempos(i).nomdemora, .detopertiempos(i).nomsucesos, .detopertiempos(i).idencabezado)
                                DS_OperacionBuques.TIEMPO.AcceptChanges()
                            End If
                        Next
                    End If

                End With

            End If

            ' For a loaded record the grids stay enabled but the add and delete buttons are turned
            ' off.
            HabilitaDeshabilitaGrids(Me, True)
            habilitaDeshabilitaControlesPorNombre(Me, False, "btnAgregar")
            habilitaDeshabilitaControlesPorNombre(Me, False, "btnBorrar")

        Catch ex As Exception
            _wsEdiEstadisticaConsulta = Nothing
        End Try


    End Sub
    ''' <summary>
    ''' Only a positive voyage value triggers the lookup, and its Boolean result is not used here.
    ''' </summary>
    Private Sub txtViaje_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtViaje.LostFocus
        If txtViaje.Value > 0 Then

            validaExistenciaDeViaje()
        End If



    End Sub
End Class
