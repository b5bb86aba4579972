''' <summary>
''' The desktop: four widgets, in the spaces chosen in configuraciondesktop (configuracionLocal.xml
''' desktop espacio00, espacio01, espacio10, espacio11), each naming a widget of configuracion.xml
''' widgets and filled through clWidgets.
''' </summary>
Public Class Widgetsdesktop

    Private Sub Widgetsdesktop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsLocal As New DS_configuracionLocal
        Dim dsWidgets As New DS_configuracion
        Dim espacios() As GroupBox = {grp00, grp01, grp10, grp11}
        Dim rejillas() As DataGridView = {grid00, grid01, grid10, grid11}

        Try
            dsWidgets.ReadXml(Application.StartupPath & "\configuracion.xml", XmlReadMode.IgnoreSchema)
            dsLocal.ReadXml(Application.StartupPath & "\configuracionLocal.xml", XmlReadMode.IgnoreSchema)
            Dim dr() As DataRow = dsLocal.desktop.Select()
            If dr.Length = 0 Then Exit Sub
            For i As Integer = 0 To 3
                Dim id As String = dr(0)(i).ToString
                Dim w() As DataRow = dsWidgets.widgets.Select("id = '" & id.Replace("'", "''") & "'")
                If w.Length > 0 Then espacios(i).Text = w(0)("widget").ToString
                rejillas(i).DataSource = datosDelWidget(id)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>The table that clWidgets fills for one widget id; Nothing for an empty space.</summary>
    Private Function datosDelWidget(ByVal pId As String) As DataTable
        Dim widgets As New clWidgets
        Select Case pId
            Case "1"
                Dim filtro As New WSEDIV2Control.DatosFiltro
                filtro.evento = "R"
                filtro.administrador = "0"
                filtro.empresa = PAR_DatosUsuario.nidempresa
                Return widgets.ObtieneDocumentos(filtro).DOCUMENTOS
            Case "2"
                Return widgets.ObtieneProgramacionBuques().PROGRAMADOS
            Case "3"
                Return widgets.ObtieneBuquesAtracados().ATRACADOS
            Case "4"
                Return widgets.ObtieneFondeos().FONDEADOS
        End Select
        Return Nothing
    End Function

End Class
