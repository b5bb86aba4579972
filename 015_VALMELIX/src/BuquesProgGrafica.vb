''' <summary>
''' Port occupancy ("consultasocupacionpuerto" in Principal): the map of berth positions, one button each. On
''' opening it reads the berths, the berthed and the scheduled vessels from the catalog service and marks every
''' position: free, scheduled or berthed, with the berth and its vessels in the button's tooltip. A berth names
''' its position on the map in COORD; where COORD is empty, its name is taken (spaces as "_").
''' </summary>
Partial Public Class BuquesProgGrafica

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub BuquesProgGrafica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mostrarOcupacion()
    End Sub

    Friend Sub mostrarOcupacion()
        Dim lMuelles() As WSEDIV2Catalogos.Muelle = Nothing
        Dim lAtracados() As WSEDIV2Catalogos.Atracados = Nothing
        Dim lProgramados() As WSEDIV2Catalogos.Programados = Nothing
        Dim lPosicion As New Dictionary(Of String, Button)(StringComparer.OrdinalIgnoreCase)
        Dim lTexto As New Dictionary(Of Button, String)
        Dim lBoton As Button

        Me.Cursor = Cursors.WaitCursor
        Try
            lMuelles = WS_WSEDIV2Catalogos.Muelles()
            lAtracados = WS_WSEDIV2Catalogos.buquesAtracados()
            lProgramados = WS_WSEDIV2Catalogos.buquesProgramados()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("No fue posible consultar la ocupación de muelles: " & ex.Message)
            Exit Sub
        End Try

        For Each lBoton In PictureBox1.Controls.OfType(Of Button)()
            lBoton.BackColor = Color.PaleGreen
            lTexto(lBoton) = lBoton.Text & ": libre"
        Next
        If Not lMuelles Is Nothing Then
            For Each lMuelle As WSEDIV2Catalogos.Muelle In lMuelles
                Dim lClave As String = If(String.IsNullOrEmpty(lMuelle.coord), "" & lMuelle.nombre, lMuelle.coord).Trim.Replace(" ", "_")
                Dim lEncontrados() As Control = PictureBox1.Controls.Find(lClave, False)
                If lEncontrados.Length > 0 AndAlso Not String.IsNullOrEmpty(lMuelle.nombre) Then
                    lBoton = CType(lEncontrados(0), Button)
                    lPosicion(lMuelle.nombre.Trim) = lBoton
                    lTexto(lBoton) = lMuelle.nombre & ": libre"
                End If
            Next
        End If
        ' Scheduled first, so a berthed vessel has the last word on the colour.
        If Not lProgramados Is Nothing Then
            For Each lProgramado As WSEDIV2Catalogos.Programados In lProgramados
                If lPosicion.TryGetValue("" & Trim(lProgramado.muelle), lBoton) Then
                    lBoton.BackColor = Color.Khaki
                    lTexto(lBoton) = lTexto(lBoton).Replace(": libre", "") & vbLf & "Programado: " & lProgramado.nombuque & _
                        " (viaje " & lProgramado.vid & ") ETA " & lProgramado.feta & " " & lProgramado.heta
                End If
            Next
        End If
        If Not lAtracados Is Nothing Then
            For Each lAtracado As WSEDIV2Catalogos.Atracados In lAtracados
                If lPosicion.TryGetValue("" & Trim(lAtracado.muellepro), lBoton) Then
                    lBoton.BackColor = Color.Salmon
                    lTexto(lBoton) = lTexto(lBoton).Replace(": libre", "") & vbLf & "Atracado: " & lAtracado.nombuque & _
                        " (viaje " & lAtracado.vid & ") desde " & lAtracado.fatraque & ", " & lAtracado.naviera
                End If
            Next
        End If
        For Each lPar As KeyValuePair(Of Button, String) In lTexto
            ToolTip1.SetToolTip(lPar.Key, lPar.Value)
        Next
        Me.Cursor = Cursors.Default
    End Sub

End Class
