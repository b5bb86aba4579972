Partial Class DS_doctoSamM3

    Partial Public Class SAMM3DataTable

    End Class

End Class
