Partial Class DSAlmacenamiento
End Class
