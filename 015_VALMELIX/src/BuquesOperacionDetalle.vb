''' <summary>
''' Adds rows to one of the four detail lists of a vessel operation report (BuquesOperacionBuques): loose cargo
''' (DETGRAL), containers (DETCONT), vehicles (DETVEHICULOS) or interruptions (TIEMPO, opened with the
''' PlaneacionEquipos constant). Each Agregar adds the captured row to the parent's DS_OperacionBuques and clears
''' the row's own fields for the next one.
''' </summary>
Public Class BuquesOperacionDetalle

    Private gfrmOperacion As BuquesOperacionBuques
    Private gTipoCarga As String = ""

    Public Sub Init2(ByVal pParent As BuquesOperacionBuques, ByVal pTipoCarga As String)
        Call limpiarControles(Me)
        gfrmOperacion = pParent
        gTipoCarga = pTipoCarga
        Call organizaCaptura()
    End Sub

    ''' <summary>Shows only the fields of the kind of row being captured.</summary>
    Private Sub organizaCaptura()
        Dim lSuelta As Boolean = (gTipoCarga = PAR_ControlMensajes.PlaneacionCargaSuelta)
        Dim lContenedor As Boolean = (gTipoCarga = PAR_ControlMensajes.PlaneacionCargaContenedor)
        Dim lVehiculo As Boolean = (gTipoCarga = PAR_ControlMensajes.PlaneacionCargaVehiculos)
        Dim lInterrupcion As Boolean = (gTipoCarga = PAR_ControlMensajes.PlaneacionEquipos)

        For Each lControl As Control In New Control() {lblEquipo, txtIdEquipo, txtEquipo, btnBuscarEquipo, lblCantidadEq, txtCantidadEq, _
                                                        lblVia, cmbVia, lblCantidad, txtCantidad, lblPeso, txtPeso}
            lControl.Visible = Not lInterrupcion
        Next
        For Each lControl As Control In New Control() {lblProducto, txtIdProducto, txtProducto, btnBuscarProducto, lblEmbalaje, txtIdEmbalaje, txtEmbalaje, btnBuscarEmbalaje}
            lControl.Visible = lSuelta
        Next
        For Each lControl As Control In New Control() {lblCapacidad, cmbCapacidad, lblEstado, cmbEstado}
            lControl.Visible = lContenedor
        Next
        For Each lControl As Control In New Control() {lblMarca, txtIdMarca, txtMarca, btnBuscarMarca, lblModelo, txtModelo, btnBuscarModelo}
            lControl.Visible = lVehiculo
        Next
        For Each lControl As Control In New Control() {lblDemora, txtIdDemora, txtDemora, btnBuscarDemora, lblSuceso, txtIdSuceso, txtSuceso, btnBuscarSuceso, lblTiempo, txtTiempo}
            lControl.Visible = lInterrupcion
        Next

        lblPeso.Text = IIf(lSuelta, "Toneladas", "Peso")
        If lSuelta Then
            grpCuerpo1.Text = "Carga General Suelta"
        ElseIf lContenedor Then
            grpCuerpo1.Text = "Carga Contenerizada"
            cmbEstado.Value = "L"
        ElseIf lVehiculo Then
            grpCuerpo1.Text = "Vehículos"
        ElseIf lInterrupcion Then
            grpCuerpo1.Text = "Interrupciones"
        End If
    End Sub

    ''' <summary>Adds the captured row when every field of its kind is filled; False (with a message) otherwise.</summary>
    Public Function agregarRegistro() As Boolean
        Dim lCompleto As Boolean = False
        Try
            Select Case gTipoCarga
                Case PAR_ControlMensajes.PlaneacionCargaSuelta
                    If datosDeEquipoCompletos() And txtIdProducto.Text <> "" And txtIdEmbalaje.Text <> "" Then
                        gfrmOperacion.DS_OperacionBuques.DETGRAL.AddDETGRALRow(0, txtIdProducto.Text, txtCantidad.Value, txtIdEmbalaje.Text, txtPeso.Value, _
                                                                               txtIdEquipo.Text, txtCantidadEq.Value, cmbVia.Value, txtProducto.Text, _
                                                                               txtEmbalaje.Text, txtEquipo.Text, cmbVia.Text, 0)
                        gfrmOperacion.DS_OperacionBuques.DETGRAL.AcceptChanges()
                        lCompleto = True
                    End If
                Case PAR_ControlMensajes.PlaneacionCargaContenedor
                    If datosDeEquipoCompletos() And Not cmbCapacidad.Value Is Nothing And Not cmbEstado.Value Is Nothing Then
                        gfrmOperacion.DS_OperacionBuques.DETCONT.AddDETCONTRow(0, txtCantidad.Value, cmbCapacidad.Value, cmbEstado.Value, txtPeso.Value, _
                                                                               txtIdEquipo.Text, txtCantidadEq.Value, cmbVia.Value, txtEquipo.Text, cmbVia.Text, 0)
                        gfrmOperacion.DS_OperacionBuques.DETCONT.AcceptChanges()
                        lCompleto = True
                    End If
                Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                    If datosDeEquipoCompletos() And txtIdMarca.Text <> "" And txtModelo.Text <> "" Then
                        gfrmOperacion.DS_OperacionBuques.DETVEHICULOS.AddDETVEHICULOSRow(0, txtCantidad.Value, txtIdMarca.Text, "" & txtModelo.Tag, txtPeso.Value, _
                                                                                         txtIdEquipo.Text, txtCantidadEq.Value, cmbVia.Value, txtEquipo.Text, _
                                                                                         cmbVia.Text, txtMarca.Text, txtModelo.Text, 0)
                        gfrmOperacion.DS_OperacionBuques.DETVEHICULOS.AcceptChanges()
                        lCompleto = True
                    End If
                Case PAR_ControlMensajes.PlaneacionEquipos
                    If txtIdDemora.Text <> "" And txtIdSuceso.Text <> "" And txtTiempo.Value > 0 Then
                        ' Same columns as BuquesOperacionBuques.mostrarDatos fills from a stored report: the delay
                        ' under CVEDEMORA, the event under TIPOSUCESO.
                        gfrmOperacion.DS_OperacionBuques.TIEMPO.AddTIEMPORow(0, txtTiempo.Value, txtIdDemora.Text, txtIdSuceso.Text, _
                                                                             txtDemora.Text, txtSuceso.Text, 0)
                        gfrmOperacion.DS_OperacionBuques.TIEMPO.AcceptChanges()
                        lCompleto = True
                    End If
            End Select
            If lCompleto Then
                limpiarRegistro()
            Else
                MessageBox.Show("Verifique los Campos Requeridos")
            End If
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
            lCompleto = False
        End Try
        Return lCompleto
    End Function

    Private Function datosDeEquipoCompletos() As Boolean
        Return txtIdEquipo.Text <> "" And Not cmbVia.Value Is Nothing And txtCantidad.Value > 0 And txtPeso.Value > 0
    End Function

    ''' <summary>Clears the row's own fields; equipment and route stay for the next row.</summary>
    Private Sub limpiarRegistro()
        txtCantidad.Value = 0
        txtPeso.Value = 0
        txtIdProducto.Text = ""
        txtProducto.Text = ""
        txtIdEmbalaje.Text = ""
        txtEmbalaje.Text = ""
        txtIdMarca.Text = ""
        txtMarca.Text = ""
        txtModelo.Text = ""
        txtModelo.Tag = Nothing
        txtIdSuceso.Text = ""
        txtSuceso.Text = ""
        txtTiempo.Value = 0
    End Sub

    ''' <summary>Puts the chosen row of a catalog search in the id and name boxes (its items pItemId and pItemNombre).</summary>
    Private Sub asignarSeleccion(ByVal pCatalogo As String, ByVal pParentID As String, ByVal pId As Control, ByVal pNombre As Control, _
                                 ByVal pItemId As Integer, ByVal pItemNombre As Integer)
        Dim lcolDatos As New Collection
        lcolDatos = busquedaEnCatalogo(pCatalogo, "DS", "", "", "CATALOGOS", "", pParentID, Nothing, True, Nothing)
        If Not lcolDatos Is Nothing AndAlso lcolDatos.Count > 0 Then
            pId.Text = lcolDatos(pItemId)
            pNombre.Text = lcolDatos(pItemNombre)
        End If
    End Sub

    Private Sub btnBuscarEquipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarEquipo.Click
        asignarSeleccion("EQUIPOS", "", txtIdEquipo, txtEquipo, 1, 2)
    End Sub

    Private Sub btnBuscarProducto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarProducto.Click
        asignarSeleccion("PRODUCTOS", "", txtIdProducto, txtProducto, 1, 2)
    End Sub

    Private Sub btnBuscarEmbalaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarEmbalaje.Click
        asignarSeleccion("EMBALAJES", "", txtIdEmbalaje, txtEmbalaje, 1, 2)
    End Sub

    Private Sub btnBuscarMarca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarMarca.Click
        asignarSeleccion("MARCAS", "", txtIdMarca, txtMarca, 1, 2)
    End Sub

    Private Sub btnBuscarModelo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarModelo.Click
        ' Models are listed for the chosen brand; the model's key is kept in the box's Tag.
        Dim lcolDatos As New Collection
        lcolDatos = busquedaEnCatalogo("MODELOS", "DS", "", "", "CATALOGOS", "", txtIdMarca.Text, Nothing, True, Nothing)
        If Not lcolDatos Is Nothing AndAlso lcolDatos.Count > 0 Then
            txtModelo.Tag = lcolDatos(2)
            txtModelo.Text = lcolDatos(3)
        End If
    End Sub

    Private Sub btnBuscarDemora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDemora.Click
        asignarSeleccion("DEMORAS", "", txtIdDemora, txtDemora, 1, 2)
    End Sub

    Private Sub btnBuscarSuceso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarSuceso.Click
        ' Events are listed for the chosen delay.
        asignarSeleccion("SUCESOS", txtIdDemora.Text, txtIdSuceso, txtSuceso, 2, 3)
    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        agregarRegistro()
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

End Class
