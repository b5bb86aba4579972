''' <summary>
''' The screen's own data: the fuel catalog its combo shows, TIPO_COMBUSTIBLE
''' (catalogos\TIPO_COMBUSTIBLE.xml, as ConsultaCatalogos writes it), RECINTOS (catalogos\RECINTOS.xml,
''' which Nuevo reads and empties), the ARCHIVOS list, and the vehicles that CrSuministro prints
''' (RelacionVehiculos). The report's barcode table CODIGOBARRAS is added by
''' DefaultForm.generarCodigoBarras.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_Auxiliar"
        Me.Tables.Add(TablaDeCadenas("TIPO_COMBUSTIBLE", "NID", "NOMBRE", "CBAJA"))
        Me.Tables.Add(TablaDeCadenas("RECINTOS", "CLAVE", "ACRONIMO", "RAZONSOCIAL", "NID"))
        Me.Tables.Add(TablaDeCadenas("ARCHIVOS", "CODIGO", "ARCHIVO", "NOMBRE", "DESCRIPCION"))
        Me.Tables.Add(New RelacionVehiculosDataTable)
    End Sub

    Public ReadOnly Property TIPO_COMBUSTIBLE() As Global.System.Data.DataTable
        Get
            Return Me.Tables("TIPO_COMBUSTIBLE")
        End Get
    End Property

    Public ReadOnly Property RECINTOS() As Global.System.Data.DataTable
        Get
            Return Me.Tables("RECINTOS")
        End Get
    End Property

    Public ReadOnly Property ARCHIVOS() As Global.System.Data.DataTable
        Get
            Return Me.Tables("ARCHIVOS")
        End Get
    End Property

    Public ReadOnly Property RelacionVehiculos() As RelacionVehiculosDataTable
        Get
            Return CType(Me.Tables("RelacionVehiculos"), RelacionVehiculosDataTable)
        End Get
    End Property

    Public Class RelacionVehiculosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RelacionVehiculos")
            For Each columna As String In New String() {"PLACA", "MARCA", "MODELO", "SERIE"}
                Me.Columns.Add(columna, GetType(String))
            Next
        End Sub

        Public Function AddRelacionVehiculosRow(ByVal PLACA As String, ByVal MARCA As String, ByVal MODELO As String, ByVal SERIE As String) As Global.System.Data.DataRow
            Return Me.Rows.Add(PLACA, MARCA, MODELO, SERIE)
        End Function
    End Class

    ''' <summary>A table of text columns (the catalogs keep every value as text).</summary>
    Private Shared Function TablaDeCadenas(ByVal pNombre As String, ByVal ParamArray pColumnas() As String) As Global.System.Data.DataTable
        Dim tabla As New Global.System.Data.DataTable(pNombre)
        For Each columna As String In pColumnas
            tabla.Columns.Add(columna, GetType(String))
        Next
        Return tabla
    End Function

End Class
