Partial Class DS_configuracionLocal
End Class
