' Catalog tables that ConsultaCatalogos downloads and the customs screens read from catalogos\<table>.xml,
' which the catalog set shared with MdlGeneralesEX (Catalogos*.vb, linked from 010) does not hold. Each
' table joins the set when first used.
Partial Public Class Catalogos

    Private Function tablaDeCatalogo(ByVal pTabla As DataTable) As DataTable
        If Not Me.Tables.Contains(pTabla.TableName) Then Me.Tables.Add(pTabla)
        Return Me.Tables(pTabla.TableName)
    End Function

    Private Function tablaTipada(Of T As {DataTable, New})(ByVal pNombre As String) As T
        If Me.Tables.Contains(pNombre) AndAlso Not TypeOf Me.Tables(pNombre) Is T Then Me.Tables.Remove(pNombre)
        If Not Me.Tables.Contains(pNombre) Then Me.Tables.Add(New T)
        Return CType(Me.Tables(pNombre), T)
    End Function

    Private Function tablaDeCatalogo(ByVal pNombre As String, ByVal ParamArray pColumnas() As String) As DataTable
        If Me.Tables.Contains(pNombre) Then Return Me.Tables(pNombre)
        Dim tabla As New DataTable(pNombre)
        For Each columna As String In pColumnas
            tabla.Columns.Add(columna, GetType(String))
        Next
        Return tablaDeCatalogo(tabla)
    End Function

    Public ReadOnly Property CAUSAS_FONDEO() As CAUSAS_FONDEODataTable
        Get
            Return tablaTipada(Of CAUSAS_FONDEODataTable)("CAUSAS_FONDEO")
        End Get
    End Property

    Public ReadOnly Property TIPOS_BUQUES() As TIPOS_BUQUESDataTable
        Get
            Return tablaTipada(Of TIPOS_BUQUESDataTable)("TIPOS_BUQUES")
        End Get
    End Property

    Public ReadOnly Property TIPO_UNIDADES() As DataTable
        Get
            Return tablaDeCatalogo("TIPO_UNIDADES", "NID", "DESCRIPCION", "CBAJA")
        End Get
    End Property

    Public ReadOnly Property TIPO_TRASPALEOS() As DataTable
        Get
            Return tablaDeCatalogo("TIPO_TRASPALEOS", "NID", "DESCRIPCION", "CBAJA")
        End Get
    End Property

    Public ReadOnly Property TIPO_ETIQUETADOS() As DataTable
        Get
            Return tablaDeCatalogo("TIPO_ETIQUETADOS", "NID", "DESCRIPCION", "CBAJA")
        End Get
    End Property

    Public ReadOnly Property TIPO_COMBUSTIBLE() As DataTable
        Get
            Return tablaDeCatalogo("TIPO_COMBUSTIBLE", "NID", "NOMBRE", "CBAJA")
        End Get
    End Property

    Public ReadOnly Property EMP_PROVEEDORES() As DataTable
        Get
            Return tablaDeCatalogo("EMP_PROVEEDORES", "NID", "NOMBRE", "RECINTO")
        End Get
    End Property

    Public ReadOnly Property EMP_AVITUALLAMIENTO() As DataTable
        Get
            Return tablaDeCatalogo("EMP_AVITUALLAMIENTO", "NID", "NOMBRE", "RECINTO")
        End Get
    End Property

    Public Class CAUSAS_FONDEODataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("CAUSAS_FONDEO")
            Me.Columns.Add("FONDEO", GetType(String))
            Me.Columns.Add("DESCRIPCION", GetType(String))
        End Sub

        Public Function AddCAUSAS_FONDEORow(ByVal FONDEO As String, ByVal DESCRIPCION As String) As DataRow
            Return Me.Rows.Add(FONDEO, DESCRIPCION)
        End Function
    End Class

    Public Class TIPOS_BUQUESDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("TIPOS_BUQUES")
            Me.Columns.Add("TIPO_BUQ", GetType(String))
            Me.Columns.Add("DESCRIPCION", GetType(String))
        End Sub

        Public Function AddTIPOS_BUQUESRow(ByVal TIPO_BUQ As String, ByVal DESCRIPCION As String) As DataRow
            Return Me.Rows.Add(TIPO_BUQ, DESCRIPCION)
        End Function
    End Class

End Class
