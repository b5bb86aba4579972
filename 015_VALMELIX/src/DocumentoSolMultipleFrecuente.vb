''' <summary>
''' Init clears the table, then loads it for the given licence, article and operation type. Call it
''' before showing the dialog.
''' </summary>
Public Class documentoSolMultipleFrecuente
    'Proyecto: Sistema de Información y Operación. VALMELIX 
    'Descripción: Sirve para seleccionar los datos de las solicitudes almacenados en una tabla 
    '   temporal en el sql server
    '
    Public Sub Init(ByVal pstrPatente As String, ByVal pstrArticulo As String, ByVal pstrTipoManiobra As String)
        'Inicializa datasources
        inicializaDataSources()

        'muestra datos
        mostrarDatos(pstrPatente, pstrArticulo, pstrTipoManiobra)
    End Sub
    Private Sub habilitaBotones(ByVal pstrOrigen As String)
        Select Case pstrOrigen
            Case "DATOS_AUTOMATICOS"
            Case "RECINTOS"
            Case "CARGA"
            Case "CLASE DE MIO"
        End Select
    End Sub
    Private Sub inicializaDataSources()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The binding source points at the SOLMULTIPLE_FRECUENTE table, so clearing that table
            ' also empties the grid.
            Me.gridSolicitudesFrencuentes.DataSource = Me.SOLMULTIPLEFRECUENTEBindingSource

            'limpia tabla en memoria 
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLE_FRECUENTE.Clear()
            ' Accepting after Clear leaves no pending row states before the new rows load.
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLE_FRECUENTE.AcceptChanges()

        Catch ex As Exception

        End Try
        ' This sits outside the Try, so the cursor is reset even when an error is swallowed.
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Salir()
        Me.Close()
    End Sub
    Private Sub gridSolicitudesFrencuentes_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridSolicitudesFrencuentes.DoubleClickRow
        ' A double-click closes the dialog only when a row is active. Clicks that leave no active
        ' row do nothing.
        If Not Me.gridSolicitudesFrencuentes.ActiveRow Is Nothing Then
            Salir()
        End If
    End Sub
    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Salir()
    End Sub
    Private Sub mostrarDatos(ByVal pstrPatente As String, ByVal pstrArticulo As String, ByVal pstrTipoManiobra As String)
        Dim m_SolMultipleConsultaAux As WSEDIV2ControlEJB.ClsSolMultiple() = Nothing
        Dim intIntentos As Integer = 0

        Try
        'Solo con el fin de almacenar la consulta de un documento y posteriormente
        'comparar los datos que existan con la edición de un documento
        For intIntentos = 1 To 1
            Try
                ' A failed call is turned into Nothing and reported, so a service error leaves an
                ' empty grid with a message. Errors while filling rows reach the message below.
                m_SolMultipleConsultaAux = WS_WSEDIV2ControlEJB.SolicitudMultipleConsultaFrecuente(pstrPatente, pstrArticulo, pstrTipoManiobra)
            Catch ex As Exception
                m_SolMultipleConsultaAux = Nothing
                MessageBox.Show("Error al consultar documentos frecuentes, verifique!")
            End Try
            ' The loop runs once, so this exit only ends that single pass once data arrives.
            If Not m_SolMultipleConsultaAux Is Nothing Then
                Exit For
            End If
        Next

        'Borra tabla
      Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLE_FRECUENTE.Clear()

        ' A Nothing result leaves the table cleared and unaccepted, so the grid shows no rows.
        If Not m_SolMultipleConsultaAux Is Nothing Then
          ' Each row takes only the first entry of carga, and desc_mercancia fills both the Marcas
          ' and DescMercancia columns. Arguments must follow the column order of
          ' SOLMULTIPLE_FRECUENTE. If one row fails, the rows already added stay, and
          ' AcceptChanges is skipped.
          For intIntentos = 0 To m_SolMultipleConsultaAux.Length - 1
            'tipo-maniobra, estado, articulo, puerto-destino, nombre-puerto-destino,
            'puerto-descarga, nombre-puerto-descarga, buque, nombre-buque, patente, pedimento
            'regimen, booking, vid, conocimiento, registro, cliente, rfc, direccion, ciudad
            'cp, idrecinto-desede, nombre-idrecinto-desde, idrecinto-hasta, nombre-idrecinto-hasta
            'linea-trans, chofer, placas, no-economico, no-licencia, dc-emp-aduanal, nombre-emp-aduanal
            'rfc-responsable, nombre-responsable, representante, carga.embalaje, desc-embalaje
            'marcas, desc-mercancia
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLE_FRECUENTE.AddSOLMULTIPLE_FRECUENTERow(m_SolMultipleConsultaAux(intIntentos).tipo_maniobra, m_SolMultipleConsultaAux(intIntentos).estado, CStr(m_SolMultipleConsultaAux(intIntentos).articulo), CStr(m_SolMultipleConsultaAux(intIntentos).puerto_destino), m_SolMultipleConsultaAux(intIntentos).nombre_puerto_destino, CStr(m_SolMultipleConsultaAux(intIntentos).puerto_descarga), m_SolMultipleConsultaAux(intIntentos).nombre_puerto_descarga, CStr(m_SolMultipleConsultaAux(intIntentos).buque), m_SolMultipleConsultaAux(intIntentos).nombre_buque, m_SolMultipleConsultaAux(intIntentos).patente, m_SolMultipleConsultaAux(intIntentos).pedimento, m_SolMultipleConsultaAux(intIntentos).regimen, m_SolMultipleConsultaAux(intIntentos).booking, CStr(m_SolMultipleConsultaAux(intIntentos).vid), m_SolMultipleConsultaAux(intIntentos).id_mcia, m_SolMultipleConsultaAux(intIntentos).registro, m_SolMultipleConsultaAux(intIntentos).cliente, m_SolMultipleConsultaAux(intIntentos).rfc, m_SolMultipleConsultaAux(intIntentos).direccion, m_SolMultipleConsultaAux(intIntentos).ciudad, m_SolMultipleConsultaAux(intIntentos).cp, CStr(m_SolMultipleConsultaAux(intIntentos).idrecinto_desde), m_SolMultipleConsultaAux(intIntentos).nombre_idrecinto_desde, CStr(m_SolMultipleConsultaAux(intIntentos).idrecinto_hasta), m_SolMultipleConsultaAux(intIntentos).nombre_idrecinto_hasta, m_SolMultipleConsultaAux(intIntentos).linea_trans, m_SolMultipleConsultaAux(intIntentos).chofer, m_SolMultipleConsultaAux(intIntentos).placas, m_SolMultipleConsultaAux(intIntentos).no_economico, m_SolMultipleConsultaAux(intIntentos).no_licencia, m_SolMultipleConsultaAux(intIntentos).dc_emp_aduanal, m_SolMultipleConsultaAux(intIntentos).emp_aduanal, m_SolMultipleConsultaAux(intIntentos).rfc_responsable, m_SolMultipleConsultaAux(intIntentos).nombre_responsable, m_SolMultipleConsultaAux(intIntentos).representante, CStr(m_SolMultipleConsultaAux(intIntentos).carga(0).embalaje), buscarEmbalaje(FPrincipal.DS_CATALOGOS, CStr(m_SolMultipleConsultaAux(intIntentos).carga(0).embalaje)), m_SolMultipleConsultaAux(intIntentos).carga(0).marcas, m_SolMultipleConsultaAux(intIntentos).carga(0).desc_mercancia, CStr(m_SolMultipleConsultaAux(intIntentos).carga(0).cantidad), CStr(m_SolMultipleConsultaAux(intIntentos).carga(0).peso), m_SolMultipleConsultaAux(intIntentos).carga(0).imo, m_SolMultipleConsultaAux(intIntentos).carga(0).voluminoso, m_SolMultipleConsultaAux(intIntentos).carga(0).un)
          Next

          'acepta cambios
          Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLE_FRECUENTE.AcceptChanges()
        End If

        Catch ex As Exception
            MessageBox.Show("Error al consultar documentos frecuentes, verifique!")
        End Try
    End Sub

End Class
