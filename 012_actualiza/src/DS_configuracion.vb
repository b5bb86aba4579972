Partial Class DS_configuracion
End Class
