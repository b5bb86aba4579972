' Keeps a list of vehicles in the "vehiculos" table of a dataset, shown in a grid. Rows are added
' one at a time by looking up a typed plate through the web service, or in bulk by
' AgregarVehiculos, which replaces the table's contents. Callers read rows back by position with
' Cuantos and the per-column accessors. paraEditar and paraVisualizar switch the add and remove
' buttons on or off. Option Compare Text makes string comparisons here case-insensitive.
Option Compare Text
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Public Class ucVehiculos
    ''' <summary>
    ''' Callers loop from 0 to Cuantos - 1 when reading rows through the indexed accessors.
    ''' </summary>
    Public Function Cuantos() As Integer
        Return Vehiculos1.Tables("vehiculos").Rows.Count
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivo.Click

        Dim Personal As New ClsPersonalAcceso
        Dim Usuario As New ClsValidaUsuario
        Usuario.nidempresa = PAR_ValidaUsuario.nidempresa
        Usuario.nidusuario = PAR_ValidaUsuario.nidusuario
        Dim xpersona() As PersonalAcceso
        Try
            ' A trimmed entry shorter than four characters, such as "AB1", returns without
            ' querying or warning.
            If TextBox1.Text.Trim = "" Or TextBox1.Text.Trim.Length < 4 Then
                Exit Sub
            End If
            Personal.nombrePer = TextBox1.Text
            xpersona = WS_WSEDIV2ControlEJB.ObtienePersonalAcceso(Personal, Usuario, "")
            If xpersona.Length = 0 Then
                MsgBox("No existe un vehiculo con esa placa registrado")
                Exit Sub
            Else
                ' Only the first match is checked and used, and cbaja = 1 rejects it.
                If xpersona(0).cbaja = 1 Then
                    MsgBox("El vehiculo se encuentra de baja")
                    Exit Sub
                End If
            End If
            Dim Renglon As DataRow
            Renglon = Vehiculos1.Tables("vehiculos").NewRow
            ' The reply reuses the person fields: name holds the plate, paternal surname the make
            ' and maternal surname the serial.
            Renglon.Item("Placa") = xpersona(0).nombrePer
            Renglon.Item("Marca") = xpersona(0).appaternoPer
            Renglon.Item("Modelo") = xpersona(0).vehiculo
            Renglon.Item("Serie") = xpersona(0).apmaternoPer
            ' The checkbox is stored as 1 or 0.
            If checkSi.Checked Then
                Renglon.Item("Toneladas") = 1
            Else
                Renglon.Item("Toneladas") = 0
            End If
            Vehiculos1.Tables("vehiculos").Rows.Add(Renglon)
            TextBox1.Text = ""
            checkSi.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the live checkbox, whereas the indexed overload reads a saved row.
    ''' </summary>
    Public Function toneladas() As Boolean
        If checkSi.Checked Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub btnBorrarArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarArchivos.Click
        Try
            ' Passing False skips the grid's confirmation prompt; with no active row, the
            ' exception text is shown instead.
            UltraGrid2.ActiveRow.Delete(False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub paraEditar()
        btnBorrarArchivos.Enabled = True
        btnLocalizarArchivo.Enabled = True
        UltraGrid2.Enabled = True
    End Sub

    ''' <summary>
    ''' The grid stays enabled for viewing, but rows cannot be added or removed.
    ''' </summary>
    Public Sub paraVisualizar()
        btnBorrarArchivos.Enabled = False
        btnLocalizarArchivo.Enabled = False
        UltraGrid2.Enabled = True

    End Sub


    ''' <summary>
    ''' The index is a row position and an out-of-range value throws; ToString turns DBNull into an
    ''' empty string.
    ''' </summary>
    Public Function Marca(ByVal i As Integer) As String
        Return Vehiculos1.Tables("vehiculos").Rows(i).Item("Marca").ToString
    End Function
    Public Function Modelo(ByVal i As Integer) As String
        Return Vehiculos1.Tables("vehiculos").Rows(i).Item("Modelo").ToString
    End Function
    Public Function Placa(ByVal i As Integer) As String
        Return Vehiculos1.Tables("vehiculos").Rows(i).Item("Placa").ToString
    End Function
    Public Function Serie(ByVal i As Integer) As String
        Return Vehiculos1.Tables("vehiculos").Rows(i).Item("Serie").ToString
    End Function
    ''' <summary>
    ''' Lookup rows give "1" or "0"; bulk rows give the text of vehiculos_de_cargaPesada.
    ''' </summary>
    Public Function toneladas(ByVal i As Integer) As String
        Return Vehiculos1.Tables("vehiculos").Rows(i).Item("Toneladas").ToString
    End Function

    Public Sub AgregarVehiculos(ByVal Relacion() As ClsAduanaMultipleVehiculos)
        Dim xConsecRelacion As Integer = 1
        Try
            ' Clearing first makes the table mirror the array passed in; Nothing leaves it empty.
            Vehiculos1.Tables("vehiculos").Clear()


            If Not Relacion Is Nothing Then
                For x As Integer = 0 To Relacion.Length - 1
                    Dim Renglon As DataRow

                    Renglon = Vehiculos1.Tables("vehiculos").NewRow
                    Renglon.Item("Placa") = Relacion(x).placa_de_Vehiculo
                    Renglon.Item("Marca") = Relacion(x).marca_de_Vehiculo
                    Renglon.Item("Modelo") = Relacion(x).modelo_de_Vehiculo
                    Renglon.Item("Serie") = Relacion(x).modelo_de_Vehiculo
                    Renglon.Item("Toneladas") = Relacion(x).vehiculos_de_cargaPesada
                    Vehiculos1.Tables("vehiculos").Rows.Add(Renglon)
                    BindingSource1.DataSource = Vehiculos1.Tables("vehiculos")

                Next
            End If
        Catch ex As Exception
            MsgBox(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
        End Try

    End Sub
End Class
