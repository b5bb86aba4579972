''' <summary>
''' The screen's own data: the catalogs its combos show, RECINTOS (catalogos\RECINTOS.xml) and
''' TIPO_UNIDADES (catalogos\TIPO_UNIDADES.xml), as ConsultaCatalogos writes them, and the ARCHIVOS
''' list that ArchivosActualizaLista clears. The report's barcode table CODIGOBARRAS is added by
''' DefaultForm.generarCodigoBarras.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_Auxiliar"
        Me.Tables.Add(TablaDeCadenas("RECINTOS", "CLAVE", "ACRONIMO", "RAZONSOCIAL", "NID"))
        Me.Tables.Add(TablaDeCadenas("TIPO_UNIDADES", "NID", "DESCRIPCION", "CBAJA"))
        Me.Tables.Add(TablaDeCadenas("ARCHIVOS", "CODIGO", "ARCHIVO", "NOMBRE", "DESCRIPCION"))
    End Sub

    Public ReadOnly Property RECINTOS() As Global.System.Data.DataTable
        Get
            Return Me.Tables("RECINTOS")
        End Get
    End Property

    Public ReadOnly Property TIPO_UNIDADES() As Global.System.Data.DataTable
        Get
            Return Me.Tables("TIPO_UNIDADES")
        End Get
    End Property

    Public ReadOnly Property ARCHIVOS() As Global.System.Data.DataTable
        Get
            Return Me.Tables("ARCHIVOS")
        End Get
    End Property

    ''' <summary>A table of text columns (the catalogs keep every value as text).</summary>
    Private Shared Function TablaDeCadenas(ByVal pNombre As String, ByVal ParamArray pColumnas() As String) As Global.System.Data.DataTable
        Dim tabla As New Global.System.Data.DataTable(pNombre)
        For Each columna As String In pColumnas
            tabla.Columns.Add(columna, GetType(String))
        Next
        Return tabla
    End Function

End Class
