''' <summary>
''' Holds a type string and an external and an internal location as read/write properties, and
''' almacenarArchivo hands all three, in that order, to frmActualizador.ProcesoActualizacion. The
''' fields start as Nothing, so set the properties before calling almacenarArchivo.
''' </summary>
Public Class clActualizacion
    Private cTipo As String
    Private _ubicacionExterna As String
    Private _ubicacionInterna As String

    Property pTipo() As String
        Get
            Return cTipo
        End Get
        Set(ByVal value As String)
            cTipo = value
        End Set
    End Property
    Property ubicacionExterna() As String
        Set(ByVal value As String)
            _ubicacionExterna = value
        End Set
        Get
            Return _ubicacionExterna
        End Get
    End Property
    Property ubicacionInterna() As String
        Set(ByVal value As String)
            _ubicacionInterna = value
        End Set
        Get
            Return _ubicacionInterna
        End Get
    End Property
    Sub almacenarArchivo()
        frmActualizador.ProcesoActualizacion(cTipo, _ubicacionExterna, _ubicacionInterna)
    End Sub

End Class
