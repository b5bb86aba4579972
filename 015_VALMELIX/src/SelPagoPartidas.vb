''' <summary>
''' Plain record of one cargo item chosen for payment. Every field is a string and stays Nothing
''' until assigned.
''' </summary>
Public Class SelPagoPartidas
    Public VID As String
    Public PTDAMCIA As String
    Public IDMCIA As String
    Public TIPOMANIOBRA As String
    Public PUERTO As String
End Class
