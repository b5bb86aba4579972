''' <summary>
''' The screen's own data: the premises catalog RECINTOS (catalogos\recintos.xml) for cmbRecintos,
''' the container types TIPOS_CONTENEDOR (catalogos\TIPOS_CONTENEDOR.xml) that the Tipo column of
''' gridVacios picks from, and RV, the empty containers of the request (type and number), which
''' CrVacios prints. Both catalog files are written by ConsultaCatalogos.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_Auxiliar"
        Me.Tables.Add(New RECINTOSDataTable)
        Me.Tables.Add(New TIPOS_CONTENEDORDataTable)
        Me.Tables.Add(New RVDataTable)
    End Sub

    Public ReadOnly Property RECINTOS() As RECINTOSDataTable
        Get
            Return CType(Me.Tables("RECINTOS"), RECINTOSDataTable)
        End Get
    End Property

    Public ReadOnly Property TIPOS_CONTENEDOR() As TIPOS_CONTENEDORDataTable
        Get
            Return CType(Me.Tables("TIPOS_CONTENEDOR"), TIPOS_CONTENEDORDataTable)
        End Get
    End Property

    Public ReadOnly Property RV() As RVDataTable
        Get
            Return CType(Me.Tables("RV"), RVDataTable)
        End Get
    End Property

    ''' <summary>The premises: NID is the value cmbRecintos sends as nidempresadestino.</summary>
    Public Class RECINTOSDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RECINTOS")
            For Each columna As String In New String() {"CLAVE", "ACRONIMO", "RAZONSOCIAL", "NID"}
                Me.Columns.Add(columna, GetType(String))
            Next
        End Sub
    End Class

    ''' <summary>The container types: TIPOCONT is the value of the Tipo column, DESCTIPOCONTM3 its text.</summary>
    Public Class TIPOS_CONTENEDORDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TIPOS_CONTENEDOR")
            For Each columna As String In New String() {"TIPOCONT", "DESCTIPOCONT", "TIPOCONTM3", "DESCTIPOCONTM3", "TARA", "CAPACIDAD"}
                Me.Columns.Add(columna, GetType(String))
            Next
        End Sub
    End Class

    ''' <summary>The empty containers: their type (Tipo) and number (Num).</summary>
    Public Class RVDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RV")
            Me.Columns.Add("Tipo", GetType(String))
            Me.Columns.Add("Num", GetType(String))
        End Sub

        Public Function AddRVRow(ByVal Tipo As String, ByVal Num As String) As Global.System.Data.DataRow
            Return Me.Rows.Add(Tipo, Num)
        End Function
    End Class

End Class
