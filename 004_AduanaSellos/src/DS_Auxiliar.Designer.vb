''' <summary>
''' The screen's own data: the premises catalog RECINTOS that cmbRecintos lists (read from
''' catalogos\recintos.xml, as ConsultaCatalogos writes it). CrSellos prints this data set; its
''' barcode table CODIGOBARRAS is added by DefaultForm.generarCodigoBarras.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DS_Auxiliar"
        Me.Tables.Add(New RECINTOSDataTable)
    End Sub

    Public ReadOnly Property RECINTOS() As RECINTOSDataTable
        Get
            Return CType(Me.Tables("RECINTOS"), RECINTOSDataTable)
        End Get
    End Property

    ''' <summary>The premises: NID is the value cmbRecintos gives (nidempresa and recinto of the seals).</summary>
    Public Class RECINTOSDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RECINTOS")
            For Each columna As String In New String() {"CLAVE", "ACRONIMO", "RAZONSOCIAL", "NID"}
                Me.Columns.Add(columna, GetType(String))
            Next
        End Sub
    End Class

End Class
