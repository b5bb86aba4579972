''' <summary>
''' Declares an assembly-private class that has no fields, properties or methods.
''' </summary>
Friend Class DS_SAMM_V3
End Class
