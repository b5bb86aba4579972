''' <summary>
''' Empty public class that declares no fields, properties or methods of its own.
''' </summary>
Public Class ConfiguracionFormaBase

End Class
