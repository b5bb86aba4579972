''' <summary>
''' Change to a ship's schedule (document type 5) as documentoModProgramacion and clDocumento exchange
''' it; clDocumento converts it to and from WSEDIV2Control.ModProgramacion.
''' </summary>
Public Class clModProgramacion
    Public Property nid As String = ""
    Public Property niddocumento As String = ""
    Public Property nidviaje As String = ""
    Public Property nidbuque As String = ""
    Public Property buque As String = ""
    Public Property calado As String = ""
    Public Property comentarios As String = ""
    Public Property fechaeta As String = ""
    Public Property fechaetf As String = ""
    Public Property nidmuelle As String = ""
    Public Property muelle As String = ""
    Public Property nidpilotos As String = ""
    Public Property pilotos As String = ""
    Public Property nidremolcador As String = ""
    Public Property remolcador As String = ""
    Public Property tipo_operacion As String = ""
    Public Property nombretipo_operacion As String = ""
    Public Property operaciones As clModProgramacionOperacion()
End Class

''' <summary>A vessel operation asked for in a schedule change.</summary>
Public Class clModProgramacionOperacion
    Public Property nidmodprogramacion As String = ""
    Public Property nidbuqueoperacion As String = ""
    Public Property nombre_operacion As String = ""
End Class
