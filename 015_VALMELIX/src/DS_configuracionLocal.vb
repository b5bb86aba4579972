Partial Class DS_configuracionLocal
    Partial Class directoriosDataTable

    End Class

End Class
