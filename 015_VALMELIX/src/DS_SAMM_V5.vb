''' <summary>
''' Esta clase de datos esta en PROCESO DE LIBERAR
''' </summary>
''' <remarks></remarks>
Friend Class DS_SAMM_V5

End Class
