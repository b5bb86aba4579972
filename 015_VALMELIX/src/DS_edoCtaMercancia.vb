Partial Public Class DS_edoCtaMercancia

End Class
