''' <summary>
''' The screen's own data: the destination catalog RECINTOS (read from catalogos\recintos.xml, as
''' ConsultaCatalogos writes it), the equipment list of gridRelacionEquipo and the vehicles that
''' CrComputo prints in its subreport. The report's barcode table CODIGOBARRAS is added by
''' DefaultForm.generarCodigoBarras.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_Auxiliar"
        Me.Tables.Add(New RECINTOSDataTable)
        Me.Tables.Add(New RelacionEquipoDataTable)
        Me.Tables.Add(New RelacionVehiculosDataTable)
    End Sub

    Public ReadOnly Property RECINTOS() As RECINTOSDataTable
        Get
            Return CType(Me.Tables("RECINTOS"), RECINTOSDataTable)
        End Get
    End Property

    Public ReadOnly Property RelacionEquipo() As RelacionEquipoDataTable
        Get
            Return CType(Me.Tables("RelacionEquipo"), RelacionEquipoDataTable)
        End Get
    End Property

    Public ReadOnly Property RelacionVehiculos() As RelacionVehiculosDataTable
        Get
            Return CType(Me.Tables("RelacionVehiculos"), RelacionVehiculosDataTable)
        End Get
    End Property

    ''' <summary>The customs premises: NID is the value cmbRecinto sends as nidempresadestino.</summary>
    Public Class RECINTOSDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RECINTOS")
            For Each columna As String In New String() {"CLAVE", "ACRONIMO", "RAZONSOCIAL", "NID"}
                Me.Columns.Add(columna, GetType(String))
            Next
        End Sub
    End Class

    Public Class RelacionEquipoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RelacionEquipo")
            For Each columna As String In New String() {"Descripcion", "Marca", "Modelo", "Serie", "Uso", "Factura", "Observaciones"}
                Me.Columns.Add(columna, GetType(String))
            Next
        End Sub

        Public Function AddRelacionEquipoRow(ByVal Descripcion As String, ByVal Marca As String, ByVal Modelo As String, ByVal Serie As String, ByVal Uso As String, ByVal Factura As String, ByVal Observaciones As String) As Global.System.Data.DataRow
            Return Me.Rows.Add(Descripcion, Marca, Modelo, Serie, Uso, Factura, Observaciones)
        End Function
    End Class

    Public Class RelacionVehiculosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RelacionVehiculos")
            For Each columna As String In New String() {"PLACA", "MARCA", "MODELO", "SERIE"}
                Me.Columns.Add(columna, GetType(String))
            Next
            Me.Columns.Add("TONELADAS", GetType(Integer))
        End Sub

        Public Function AddRelacionVehiculosRow(ByVal PLACA As String, ByVal MARCA As String, ByVal MODELO As String, ByVal SERIE As String, ByVal TONELADAS As Integer) As Global.System.Data.DataRow
            Return Me.Rows.Add(PLACA, MARCA, MODELO, SERIE, TONELADAS)
        End Function
    End Class

End Class
