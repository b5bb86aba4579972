''' <summary>
''' The screen's own data: the premises catalog RECINTOS that cmbRecintos shows (read from
''' catalogos\RECINTOS.xml, as ConsultaCatalogos writes it). The report's barcode table
''' CODIGOBARRAS is added by DefaultForm.generarCodigoBarras.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_Auxiliar"
        Dim recintos As New Global.System.Data.DataTable("RECINTOS")
        For Each columna As String In New String() {"CLAVE", "ACRONIMO", "RAZONSOCIAL", "NID"}
            recintos.Columns.Add(columna, GetType(String))
        Next
        Me.Tables.Add(recintos)
    End Sub

    ''' <summary>The customs premises: NID is the value cmbRecintos sends as nidempresadestino.</summary>
    Public ReadOnly Property RECINTOS() As Global.System.Data.DataTable
        Get
            Return Me.Tables("RECINTOS")
        End Get
    End Property

End Class
