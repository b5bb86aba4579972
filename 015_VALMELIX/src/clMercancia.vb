''' <summary>
''' One cargo line picked in pagoConsultas and carried into pagoIntension, where it is sent as a
''' WSEDIV2Control.Mercancia. The members are the ones its callers fill and read, named as in
''' WSEDIV2Control.Mercancia; every value is text, as there.
''' </summary>
Public Class clMercancia
    Public Property vid As String
    Public Property vid_exportacion As String
    Public Property buque As String
    Public Property nombre_buque As String
    Public Property tipo_maniobra As String
    Public Property puerto As String
    Public Property id_mcia As String
    Public Property naviera As String
    Public Property ag_aduanal As String
    Public Property cliente_facturar As String
    Public Property rfc_cliente As String
    Public Property f_zarpe As String
    Public Property h_zarpe As String
    Public Property f_entrega As String
    Public Property h_entrega As String
    Public Property marca As String
    Public Property desc_mcia As String
    Public Property embalaje As String
    Public Property ptda_mcia As String
    Public Property cantidad As String
    Public Property peso As String
    Public Property ptda_cont As String
    Public Property num_cont As String
    Public Property sello As String
    Public Property estado As String
    Public Property capacidad As String
End Class
