Partial Class DS_edoCtaCobro

    Partial Public Class MERCANCIA_EDOCTADataTable

    End Class

End Class
