' Edits a vessel operation record and sends it to a web service. Init clears and locks the
' controls, then marks the record "I" when it is new with no id, or loads it through mostrarDatos
' and marks it "U"; that mark travels as vTransaccion into the header sent on save. Catalog search
' buttons fill id and name text-box pairs, and picking a ship chains through buscarViajesPorBuque
' into mostrarDatosSecundarios to fill voyage, shipping line, dock and stevedore. The detail
' buttons open BuquesOperacionDetalle once a voyage is set. Saving turns the four grids into
' detail arrays and submits them with the header in one AddDataBuques call.
Imports System.Data.SqlClient
Imports VALMELIX.MdlGenerales
Imports VALMELIX.WSOperacionBuques

Partial Public Class BuquesOperacionBuques
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on tlbarBtnCerrar_Click can bind to this button.
    ''' </summary>
    Public WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Prepares the form for a new or an existing document; pNidBuque defaults to 0, which is the
    ''' signal that no existing record was passed in.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As enumEstadoDeDocumento, _
                    Optional ByVal pNidBuque As Int64 = 0)

        Dim intIndice As Integer

        Try

            Call limpiarControles(Me) 'Limpiamos las cajas de texto

            'Siempre se deshabilitan los controles
            Call habilitaDeshabilitaControles(Me, False)

            If (penumEstadoDoc = enumEstadoDeDocumento.Nuevo) Then 'el documento es nuevo
                'Habilitamos la barra de acciones
                Call habilitaBotonesSinFirma(PAR_ControlMensajes.BarraControlDeshacer, Me)
                ' A new document opened with a non-zero pNidBuque leaves vTransaccion at whatever
                ' value it already held.
                If (pNidBuque = 0) Then 'No se selccionaron muelles ni se recibieron datos
                    vTransaccion = "I"
                End If

            Else 'El documento ya tiene datos, hay que mostrarlos

                'Habilitamos la barra de acciones
                Call habilitaBotonesSinFirma(PAR_ControlMensajes.BarraControlDeshacer, Me)

                'Mostramos los datos del documento
                Call mostrarDatos(pNidBuque)
                ' After loading an existing record, a later save must send an update rather than
                ' an insert.
                vTransaccion = "U"

            End If

        Catch ex As Exception
            ' Any failure while clearing, enabling or loading ends up here, and the form keeps
            ' whatever state it had reached by that point.
            MessageBox.Show("Código(1):Problema al cargar el documento, Informe al administrador del sistema ")
        End Try


    End Sub

    ''' <summary>
    ''' The catalog result holds the ship id in item 1 and its name in item 2; the voyage lookup
    ''' then runs with that id and the current shipping-line id.
    ''' </summary>
    Private Sub btnBuscarViaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViaje.Click
        Dim lblnTodasNaviera As Boolean

        Dim lcolDatos As New Collection

        lcolDatos = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not lcolDatos Is Nothing Then
            If lcolDatos.Count > 0 Then
                txtIdBuque.Text = lcolDatos.Item(1)
                txtBuque.Text = lcolDatos.Item(2)
                buscarViajesPorBuque()
            End If
        End If

    End Sub

    Private Sub buscarViajesPorBuque()
        Dim lblnTodasNaviera As Boolean

        Dim lcolDatos As New Collection

        ' Queries scheduled voyages by ship id and shipping-line id. Items used: 1 voyage, 2 ship
        ' id, 3 ship name, 9 shipping-line id, 10 dock. A Nothing result does nothing, while an
        ' empty one warns the user.
        lcolDatos = busquedaEnCatalogo("BUQUESPROGRAMADOSPORID", "WS", txtIdBuque.Text, txtIdNaviera.Text, "CATALOGOS", "B", "", Nothing, True, Nothing)
        If Not lcolDatos Is Nothing Then
            If lcolDatos.Count > 0 Then
                txtViaje.Text = lcolDatos.Item(1)
                txtIdBuque.Text = lcolDatos.Item(2)
                txtBuque.Text = lcolDatos.Item(3)
                ' Must run after txtViaje is filled above, because mostrarDatosSecundarios reads
                ' txtViaje.Value for the dock statistics call.
                mostrarDatosSecundarios(lcolDatos.Item(9), lcolDatos.Item(10))
            Else
                MsgBox("No existen viajes programados para este buque y pertenecientes a la naviera", _
                        MsgBoxStyle.OkOnly)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the shipping line, dock and stevedore fields that follow from a chosen voyage. The
    ''' empty Catch makes any failed lookup end the method quietly, leaving earlier fields filled
    ''' and later ones untouched.
    ''' </summary>
    Private Sub mostrarDatosSecundarios(ByVal pIdNaviera As String, ByVal pMuelle As String)
        Dim lcolDatos As New Collection
        Dim lcolMuelle As New Collection
        Dim lcolManiobrista As New Collection
        'Obtener el nombre de la naviera
        Try
            txtIdNaviera.Text = pIdNaviera
            lcolDatos = buscarNaviera(FPrincipal.DS_CATALOGOS, pIdNaviera, "SIP_NAVIERA")
            If Not lcolDatos Is Nothing Then
                txtNaviera.Text = lcolDatos.Item(2)
            End If
            'obtener muelle
            'obtener idmuelle a partir del request (muelle
            If Not pMuelle.Equals("ND") Then 'muelle no definido
                Dim lEstMuelles As WSEDIV2ControlEJB.BuqMuelles
                ' CLng throws if txtViaje holds no numeric value, which sends control to the empty
                ' Catch.
                lEstMuelles = WS_WSEDIV2ControlEJB.EstadisticaBuqMuelles(pIdNaviera, CLng(txtViaje.Value))
                lcolMuelle = buscarMuelle(FPrincipal.DS_CATALOGOS, lEstMuelles.muelle, "MUELLE")
                'asignar el muelle
                If Not lcolMuelle Is Nothing Then
                    txtIdMuelle.Text = lcolMuelle.Item(1)
                    txtMuelle.Text = lcolMuelle.Item(2)
                End If
            End If
            'Obtener el nombre del maniobrista cuando hay conexion ctp
            lcolManiobrista = buscarManiobrista(FPrincipal.DS_CATALOGOS, PAR_DatosUsuario.nidempresa, "NID")
            ' The stevedore is looked up by the logged-in user's company id, not by the voyage. If
            ' buscarManiobrista returns Nothing, reading Item fails and the empty Catch ends the
            ' method.
            txtIdManiobrista.Text = lcolManiobrista.Item(1)
            txtManiobrista.Text = lcolManiobrista.Item(2)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnBuscarNaviera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarNaviera.Click

        Dim lblnTodasNaviera As Boolean

        Dim lcolDatos As New Collection
        lcolDatos = busquedaEnCatalogo("NAVIERAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not lcolDatos Is Nothing Then
            If lcolDatos.Count > 0 Then
                ' The shipping-line catalog returns its id in item 3 and its name in item 2,
                ' unlike the ship, dock and stevedore catalogs, which return the id in item 1.
                txtIdNaviera.Text = lcolDatos.Item(3)
                txtNaviera.Text = lcolDatos.Item(2)
            End If
        End If
    End Sub

    Private Sub btnBuscarMuelles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarMuelles.Click

        Dim lblnTodasNaviera As Boolean

        Dim lcolDatos As New Collection
        lcolDatos = busquedaEnCatalogo("MUELLES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not lcolDatos Is Nothing Then
            If lcolDatos.Count > 0 Then
                txtIdMuelle.Text = lcolDatos.Item(1)
                txtMuelle.Text = lcolDatos.Item(2)
            End If
        End If
    End Sub

    Private Sub btnBuscarManiobrista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarManiobrista.Click
        Dim lblnTodasNaviera As Boolean

        Dim lcolDatos As New Collection
        lcolDatos = busquedaEnCatalogo("EMP_MANIOBRISTAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not lcolDatos Is Nothing Then
            If lcolDatos.Count > 0 Then
                txtIdManiobrista.Text = lcolDatos.Item(1)
                txtManiobrista.Text = lcolDatos.Item(2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object, and callers compare it with Equals. For
    ''' example, a voyage value of 1234 gives RespuestaCorrecta, while 0 or a value that throws when
    ''' compared gives RespuestaInCorrecta.
    ''' </summary>
    Private Function validaViajeSeleccionado()
        Try
            If txtViaje.Value > 0 Then
                Return PAR_ControlMensajes.RespuestaCorrecta
            Else
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If
        Catch ex As Exception
            'Hubo error
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function

    Private Sub btnAgregarCgaGral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarCgaGral.Click
        Try
            If validaViajeSeleccionado().Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                ' Passes this form and the cargo planning type to Init2. ShowDialog blocks until
                ' the detail window closes.
                gobjGenerico = New BuquesOperacionDetalle
                gobjGenerico.Init2(Me, PAR_ControlMensajes.PlaneacionCargaSuelta)
                gobjGenerico.ShowDialog()
            Else
                MessageBox.Show("Debe seleccionar primero el viaje", "VALMELIX", _
                                              MessageBoxButtons.OK, MessageBoxIcon.Warning, _
                                              MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MessageBox.Show("Error(ABRIR VENTANA CARGA GENERAL SUELTA")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the general cargo button, but with the container planning type.
    ''' </summary>
    Private Sub BtnAgregarCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAgregarCont.Click
        Try
            If validaViajeSeleccionado().Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                gobjGenerico = New BuquesOperacionDetalle
                gobjGenerico.Init2(Me, PAR_ControlMensajes.PlaneacionCargaContenedor)
                gobjGenerico.ShowDialog()
            Else
                MessageBox.Show("Debe seleccionar primero el viaje", "VALMELIX", _
                                              MessageBoxButtons.OK, MessageBoxIcon.Warning, _
                                              MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MessageBox.Show("Error(ABRIR VENTANA CARGA CONTENERIZADA")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern, with the vehicle planning type.
    ''' </summary>
    Private Sub BtnAgregarVeh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAgregarVeh.Click
        Try
            If validaViajeSeleccionado().Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                gobjGenerico = New BuquesOperacionDetalle
                gobjGenerico.Init2(Me, PAR_ControlMensajes.PlaneacionCargaVehiculos)
                gobjGenerico.ShowDialog()
            Else
                MessageBox.Show("Debe seleccionar primero el viaje", "VALMELIX", _
                                             MessageBoxButtons.OK, MessageBoxIcon.Warning, _
                                             MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MessageBox.Show("Error(ABRIR VENTANA CARGA DE VEHICULOS")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern, with the equipment planning type, which feeds the interruptions
    ''' grid read on save.
    ''' </summary>
    Private Sub BtnAgregarInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAgregarInt.Click
        Try
            If validaViajeSeleccionado().Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                gobjGenerico = New BuquesOperacionDetalle
                gobjGenerico.Init2(Me, PAR_ControlMensajes.PlaneacionEquipos)
                gobjGenerico.ShowDialog()
            Else
                MessageBox.Show("Debe seleccionar primero el viaje", "VALMELIX", _
                                              MessageBoxButtons.OK, MessageBoxIcon.Warning, _
                                              MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MessageBox.Show("Error(ABRIR VENTANA DE INTERRUPCIONES")
        End Try
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves in two steps, validation then submission. Only when the service confirms success are
    ''' the controls locked again and the transaction switched to "U", so a second save updates the
    ''' same record.
    ''' </summary>
    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        Dim veContador As Int64
        Dim decVeh As Decimal
        Dim strErrores As String = ""

        'Cargar Variables para enviar a tabla
        decVeh = txtIdBuque.Value
        If validaDatos(strErrores) Then

            If crearDocumentoOperacion() Then
                Call habilitaDeshabilitaControles(Me, False)
                Call habilitaBotonesSinFirma(PAR_ControlMensajes.BarraControlDeshacer, Me)
                vTransaccion = "U"
                MsgBox("Documento Enviado con éxito")
            End If

        End If
    End Sub

    Private Function validaDatos(ByRef pstrCampos As String) As Boolean
        Dim intIndice As Boolean = PAR_ControlMensajes.RespuestaInCorrecta
        Dim dblMetraje As Decimal = 0

        Return PAR_ControlMensajes.RespuestaCorrecta
    End Function

    ''' <summary>
    ''' Builds the authentication header, the operation header and one array per grid, then submits
    ''' them together. Returns true only when the service reply reports success.
    ''' </summary>
    Private Function crearDocumentoOperacion() As Boolean
        'variables auxiliares
        Dim lbln As Boolean = False
        Dim llngCounter As Integer
        Dim lintSize As Integer = 0
        Dim lstrResultado As String = ""

        Try
            ' The credential object carries the company id in its password field and the user id
            ' in its username field.
            gobjHeaderAuth = New HeaderAuth

            gobjHeaderAuth.password = PAR_DatosUsuario.nidempresa
            gobjHeaderAuth.username = PAR_DatosUsuario.nidusuario

            gobjEncBuques = New EncBuques

            gobjEncBuques.vid = CLng(txtViaje.Value)
            gobjEncBuques.maniobrista = PAR_DatosUsuario.sip_maniobrista
            gobjEncBuques.muelle = txtIdMuelle.Text
            gobjEncBuques.naviera = txtIdNaviera.Text
            gobjEncBuques.trafico = cmbTrafico.Value
            ' Both operation dates are sent as text in year-month-day order on a 24-hour clock
            ' with seconds.
            gobjEncBuques.finOp = Format(dtpFecFinOp.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEncBuques.inicioOp = Format(dtpFecIniOp.Value, "yyyy-MM-dd HH:mm:ss")

            ' Holds "I" or "U", set by Init or by a previous successful save.
            gobjEncBuques.transaccion = vTransaccion
            'CARGA SUELTA
            gobjDetGral = Nothing
            llngCounter = 0
            lintSize = 0
            If GridCargaSuelta.Rows.Count > 0 Then
                lintSize = GridCargaSuelta.Rows.Count
            End If

            ' ReDim takes the upper bound, not the count. With 3 rows the array gets indices 0 to
            ' 2, matching the loop below.
            If lintSize > 0 Then
                'redimensionar arreglo
                ReDim gobjDetGral(lintSize - 1)
            End If

            'Cargar Variables para enviar a tabla
            If GridCargaSuelta.Rows.Count > 0 Then
                For llngCounter = 0 To GridCargaSuelta.Rows.Count - 1
                    gobjDetGral(llngCounter) = New DetGral
                    ' ToString on a DBNull cell yields an empty string, but a cell whose Value is
                    ' Nothing throws; that exception is shown in full by the Catch below and the
                    ' save fails.
                    gobjDetGral(llngCounter).cantidad = GridCargaSuelta.Rows(llngCounter).Cells.Item("CANTIDAD").Value.ToString
                    gobjDetGral(llngCounter).cantidadeq = GridCargaSuelta.Rows(llngCounter).Cells.Item("CANTIDADEQ").Value.ToString
                    gobjDetGral(llngCounter).cveequipo = GridCargaSuelta.Rows(llngCounter).Cells.Item("CVEEQUIPO").Value.ToString
                    gobjDetGral(llngCounter).cveproducto = GridCargaSuelta.Rows(llngCounter).Cells.Item("CVEPRODUCTO").Value.ToString
                    gobjDetGral(llngCounter).embalaje = GridCargaSuelta.Rows(llngCounter).Cells.Item("EMBALAJE").Value.ToString
                    ' Tonnage is assigned without ToString, so it depends on Visual Basic
                    ' converting the cell value to the field's type.
                    gobjDetGral(llngCounter).toneladas = GridCargaSuelta.Rows(llngCounter).Cells.Item("TONELADAS").Value
                    gobjDetGral(llngCounter).via = GridCargaSuelta.Rows(llngCounter).Cells.Item("VIA").Value.ToString
                Next
            End If
            'CONTENEDOR
            gobjDetCont = Nothing
            llngCounter = 0
            lintSize = 0
            If GridContenedores.Rows.Count > 0 Then
                lintSize = GridContenedores.Rows.Count
            End If

            If lintSize > 0 Then
                'redimensionar arreglo
                ReDim gobjDetCont(lintSize - 1)
            End If

            'Cargar Variables para enviar a tabla
            If GridContenedores.Rows.Count > 0 Then
                For llngCounter = 0 To GridContenedores.Rows.Count - 1
                    gobjDetCont(llngCounter) = New DetCont
                    gobjDetCont(llngCounter).cantidad = GridContenedores.Rows(llngCounter).Cells.Item("CANTIDAD").Value.ToString
                    gobjDetCont(llngCounter).cantidadeq = GridContenedores.Rows(llngCounter).Cells.Item("CANTIDADEQ").Value.ToString
                    gobjDetCont(llngCounter).cveequipo = GridContenedores.Rows(llngCounter).Cells.Item("CVEEQUIPO").Value.ToString
                    gobjDetCont(llngCounter).capacidad = GridContenedores.Rows(llngCounter).Cells.Item("CAPACIDAD").Value.ToString
                    gobjDetCont(llngCounter).estadoconte = GridContenedores.Rows(llngCounter).Cells.Item("ESTADOCONTE").Value.ToString
                    gobjDetCont(llngCounter).peso = GridContenedores.Rows(llngCounter).Cells.Item("PESO").Value
                    gobjDetCont(llngCounter).via = GridContenedores.Rows(llngCounter).Cells.Item("VIA").Value.ToString
                Next
            End If
            'VEHICULOS
            gobjDetVehiculos = Nothing
            llngCounter = 0
            lintSize = 0
            If GridVehiculos.Rows.Count > 0 Then
                lintSize = GridVehiculos.Rows.Count
            End If

            If lintSize > 0 Then
                'redimensionar arreglo
                ReDim gobjDetVehiculos(lintSize - 1)
            End If

            'Cargar Variables para enviar a tabla
            If GridVehiculos.Rows.Count > 0 Then
                For llngCounter = 0 To GridVehiculos.Rows.Count - 1
                    gobjDetVehiculos(llngCounter) = New DetVehiculos
                    gobjDetVehiculos(llngCounter).cantidad = GridVehiculos.Rows(llngCounter).Cells.Item("CANTIDAD").Value.ToString
                    gobjDetVehiculos(llngCounter).cantidadeq = GridVehiculos.Rows(llngCounter).Cells.Item("CANTIDADEQ").Value.ToString
                    gobjDetVehiculos(llngCounter).cveequipo = GridVehiculos.Rows(llngCounter).Cells.Item("CVEEQUIPO").Value.ToString
                    gobjDetVehiculos(llngCounter).marca = GridVehiculos.Rows(llngCounter).Cells.Item("MARCA").Value.ToString
                    gobjDetVehiculos(llngCounter).modelo = GridVehiculos.Rows(llngCounter).Cells.Item("MODELO").Value.ToString
                    gobjDetVehiculos(llngCounter).peso = GridVehiculos.Rows(llngCounter).Cells.Item("PESO").Value
                    gobjDetVehiculos(llngCounter).via = GridVehiculos.Rows(llngCounter).Cells.Item("VIA").Value.ToString
                Next
            End If
            'INTERRUPCIONES
            gobjDetTiempos = Nothing
            llngCounter = 0
            lintSize = 0
            If GridInterrupciones.Rows.Count > 0 Then
                lintSize = GridInterrupciones.Rows.Count
            End If

            If lintSize > 0 Then
                'redimensionar arreglo
                ReDim gobjDetTiempos(lintSize - 1)
            End If

            'Cargar Variables para enviar a tabla
            If GridInterrupciones.Rows.Count > 0 Then
                For llngCounter = 0 To GridInterrupciones.Rows.Count - 1
                    gobjDetTiempos(llngCounter) = New DetTiempos
                    gobjDetTiempos(llngCounter).tiposuceso = GridInterrupciones.Rows(llngCounter).Cells.Item("CVEDEMORA").Value.ToString
                    gobjDetTiempos(llngCounter).tiempo = GridInterrupciones.Rows(llngCounter).Cells.Item("TIEMPO").Value
                    gobjDetTiempos(llngCounter).cvedemora = GridInterrupciones.Rows(llngCounter).Cells.Item("TIPOSUCESO").Value.ToString
                Next
            End If

            ' One service call carries the header and all four detail arrays; any of the arrays
            ' may be Nothing when its grid is empty.
            lstrResultado = WS_WSOperacioBuques.AddDataBuques(gobjHeaderAuth, gobjEncBuques, gobjDetGral, gobjDetCont, gobjDetVehiculos, gobjDetTiempos)

            'Los datos se guardaron correctamente
            If lstrResultado.Contains("Exitosamente") Then
                'si se guardo correctamente hay que cambiar el RECID
                Nuevo_Registro()
                Return PAR_ControlMensajes.RespuestaCorrecta
            Else
                MessageBox.Show(lstrResultado, "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If

        Catch ex As Exception
            ' Shows the full exception text, including the stack trace, before reporting failure.
            MessageBox.Show(ex.ToString)
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function

    ''' <summary>
    ''' Removing a row requires both a non-empty grid and an active row; the removal itself goes to
    ''' Quitar_Detalle, keyed by the general cargo planning type.
    ''' </summary>
    Private Sub BtnBorrarCgaGral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBorrarCgaGral.Click
        If GridCargaSuelta.Rows.Count > 0 Then
            If GridCargaSuelta.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            Call Quitar_Detalle(PAR_ControlMensajes.PlaneacionCargaSuelta)
        Else
            MessageBox.Show("No tienes Registro")
        End If

    End Sub

End Class
