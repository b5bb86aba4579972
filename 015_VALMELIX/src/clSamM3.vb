''' <summary>
''' SAM M3 file delivery (document type 4): one M3 file sent to one destination company for a voyage.
''' clDocumento converts it to and from WSEDIV2Control.SamM3.
''' </summary>
Public Class clSamM3
    Public Property nid As String = ""
    Public Property niddocumento As String = ""
    Public Property nidviaje As String = ""
    Public Property nidbuque As String = ""
    Public Property buque As String = ""
    Public Property nidempresadestino As String = ""
    Public Property empresadestino As String = ""
    Public Property nidarchivo As String = ""
    Public Property nombrearchivo As String = ""
    Public Property filetype As String = ""
    Public Property comentario As String = ""
    Public Property FirmaElectronica As String = ""
End Class
