Partial Class DS_Graficas
End Class
