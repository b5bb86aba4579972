''' <summary>
''' The screen's own data: the suppliers its combo shows, EMP_PROVEEDORES (catalogos\EMP_PROVEEDORES.xml,
''' as ConsultaCatalogos writes it: NID, NOMBRE, RECINTO).
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_Auxiliar"
        Dim tabla As New Global.System.Data.DataTable("EMP_PROVEEDORES")
        For Each columna As String In {"NID", "NOMBRE", "RECINTO"}
            tabla.Columns.Add(columna, GetType(String))
        Next
        Me.Tables.Add(tabla)
    End Sub

    Public ReadOnly Property EMP_PROVEEDORES() As Global.System.Data.DataTable
        Get
            Return Me.Tables("EMP_PROVEEDORES")
        End Get
    End Property

End Class
