' The screens that VALMELIX (015) opens from parts of the program the repository does not hold: the ribbon
' (principal.vb, tolbarBarraDeHerramientas_ToolClick) and the tray (documentoConsultasAvanzadas.4.vb,
' mostrarDocumento) create them by these names. What those parts held is not known, so each class is only
' what its callers need: the document screens (opened with Init(estado, tipo, rol, nid, parent, accion))
' are DefaultForm, whose Init, toolbar and document handling open and show a document of their type;
' the infrastructure request list, opened without Init, is a plain form.

Namespace AduanaEntradaHerramienta
    ''' <summary>Tool entry and exit (type 12, EntradaSalidaEquipo): ribbon EntradaHerramientas, tray.</summary>
    Public Class DocumentoHerramientas
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace AduanaTomaMuestras
    ''' <summary>Taking of samples (type 16, TomaMuestras): ribbon "Toma de Muestras", tray.</summary>
    Public Class DocumentoTomaMuestras
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace AduanaEmbarqueDesembarque
    ''' <summary>Loading and unloading (type 18, EmbarqueyDesembarque): ribbon Embarqueydesembarque, tray.</summary>
    Public Class DocumentoEmbarqueDesembarque
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace AduanaDespachoXDistinto
    ''' <summary>Clearance at another place (type 22, DespachoLugarDistinto): ribbon DespachoLugarDistinto, tray.</summary>
    Public Class DocumentoDespachoXDistinto
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace CambioConsignacion
    ''' <summary>Change of consignee (type 15, CambioConsiganacion): ribbon CambioConsignacion, tray.</summary>
    Public Class cambioConsignacion
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace CapitaniaPermisoEntrada
    ''' <summary>Harbour master's entry permit (type 30): ribbon "Permiso De Entrada", tray.</summary>
    Public Class documentoCapitaniaPermisoEntrada
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace CapitaniaPermisoFondeo
    ''' <summary>Harbour master's anchoring permit (type 28): ribbon "Permiso De Fondeo", tray.</summary>
    Public Class documentoCapitaniaPermisoFondeo
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace CapitaniaPermisoMovimiento
    ''' <summary>Harbour master's movement permit (type 6): ribbon "Permiso De Movimiento", tray.</summary>
    Public Class documentoCapitaniaPermisoMovimiento
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace CapitaniaPermisoSalida
    ''' <summary>Harbour master's departure permit (type 31): ribbon "Permiso De Salida", tray.</summary>
    Public Class capitaniaPermisoSalida
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace CapitaniaCartaNoAdeudo
    ''' <summary>Harbour master's no-debt letter (type 29): ribbon "Carta De No Adeudo", tray.</summary>
    Public Class documentoCapitaniaNoAdeudo
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace ActaProgramacion
    ''' <summary>Scheduling record (type 33, actaDeProgramacion): ribbon "Acta De Programacion", tray.</summary>
    Public Class actaProgramacion
        Inherits MdlGeneralesEX.DefaultForm
    End Class
End Namespace

Namespace BuquesSolInfraestructura
    ''' <summary>Infrastructure request (type 26, SolicitudInfraestructura): opened from the tray.</summary>
    Public Class documentoSolInfraestructura
        Inherits MdlGeneralesEX.DefaultForm
    End Class

    ''' <summary>The infrastructure requests' window of the ribbon (SolInfraestructura), opened without Init.</summary>
    Public Class documentoSolInfraListado
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
