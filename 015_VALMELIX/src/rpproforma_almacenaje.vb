Partial Public Class rpproforma_almacenaje
End Class
