Option Compare Text

Namespace WSEDIV2ControlEJB

    ''' <summary>
    ''' The rest of ClsPlaneacion: the cabotage sets of the plan, cent (cabotage in) and csal (cabotage
    ''' out), each with the same members and types as the impo set, which the planning screen sends and
    ''' shows. Each property is an element of its own name in the namespace of the class.
    ''' </summary>
    Partial Public Class ClsPlaneacion

        Private centpctCamionesField As System.Nullable(Of Long)

        Private centpctFfccField As System.Nullable(Of Long)

        Private centpctAlmacenField As System.Nullable(Of Long)

        Private centterminocargaField As String

        Private centobservacionesField As String

        Private centtonelastotalesField As System.Nullable(Of Double)

        Private centganchostotalesField As System.Nullable(Of Long)

        Private centfiniciooperacionField As String

        Private centffinoperacionField As String

        Private centcantidadcamionesField As System.Nullable(Of Long)

        Private centcantidadffccField As System.Nullable(Of Long)

        Private csalpctCamionesField As System.Nullable(Of Long)

        Private csalpctFfccField As System.Nullable(Of Long)

        Private csalpctAlmacenField As System.Nullable(Of Long)

        Private csalterminocargaField As String

        Private csalobservacionesField As String

        Private csaltonelastotalesField As System.Nullable(Of Double)

        Private csalganchostotalesField As System.Nullable(Of Long)

        Private csalfiniciooperacionField As String

        Private csalffinoperacionField As String

        Private csalcantidadcamionesField As System.Nullable(Of Long)

        Private csalcantidadffccField As System.Nullable(Of Long)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centpctCamiones() As System.Nullable(Of Long)
            Get
                Return Me.centpctCamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.centpctCamionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centpctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.centpctFfccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.centpctFfccField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centpctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.centpctAlmacenField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.centpctAlmacenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centterminocarga() As String
            Get
                Return Me.centterminocargaField
            End Get
            Set(ByVal value As String)
                Me.centterminocargaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centobservaciones() As String
            Get
                Return Me.centobservacionesField
            End Get
            Set(ByVal value As String)
                Me.centobservacionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centtonelastotales() As System.Nullable(Of Double)
            Get
                Return Me.centtonelastotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.centtonelastotalesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.centganchostotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.centganchostotalesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centfiniciooperacion() As String
            Get
                Return Me.centfiniciooperacionField
            End Get
            Set(ByVal value As String)
                Me.centfiniciooperacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centffinoperacion() As String
            Get
                Return Me.centffinoperacionField
            End Get
            Set(ByVal value As String)
                Me.centffinoperacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centcantidadcamiones() As System.Nullable(Of Long)
            Get
                Return Me.centcantidadcamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.centcantidadcamionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centcantidadffcc() As System.Nullable(Of Long)
            Get
                Return Me.centcantidadffccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.centcantidadffccField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalpctCamiones() As System.Nullable(Of Long)
            Get
                Return Me.csalpctCamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.csalpctCamionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalpctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.csalpctFfccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.csalpctFfccField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalpctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.csalpctAlmacenField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.csalpctAlmacenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalterminocarga() As String
            Get
                Return Me.csalterminocargaField
            End Get
            Set(ByVal value As String)
                Me.csalterminocargaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalobservaciones() As String
            Get
                Return Me.csalobservacionesField
            End Get
            Set(ByVal value As String)
                Me.csalobservacionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csaltonelastotales() As System.Nullable(Of Double)
            Get
                Return Me.csaltonelastotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.csaltonelastotalesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.csalganchostotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.csalganchostotalesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalfiniciooperacion() As String
            Get
                Return Me.csalfiniciooperacionField
            End Get
            Set(ByVal value As String)
                Me.csalfiniciooperacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalffinoperacion() As String
            Get
                Return Me.csalffinoperacionField
            End Get
            Set(ByVal value As String)
                Me.csalffinoperacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalcantidadcamiones() As System.Nullable(Of Long)
            Get
                Return Me.csalcantidadcamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.csalcantidadcamionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property csalcantidadffcc() As System.Nullable(Of Long)
            Get
                Return Me.csalcantidadffccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.csalcantidadffccField = value
            End Set
        End Property

    End Class

End Namespace
