''' <summary>
''' Arrival notice (document type 3) as the screen documentoAvisoArribo and clDocumento exchange it:
''' header values as text and the lists of operations, stevedores, shipping lines and attachments.
''' It only holds values; clDocumento converts it to and from WSEDIV2ControlEJB.ClsAvisoArribo.
''' </summary>
Public Class clAvisoDeArribo
    Public Property nid As String = ""
    Public Property niddocumento As String = ""
    Public Property nidviaje As String = ""
    Public Property nidbuque As String = ""
    Public Property nombre_buque As String = ""
    Public Property noexistebuque As String = ""
    Public Property bandera As String = ""
    Public Property trb As String = ""
    Public Property trn As String = ""
    Public Property letrallamada As String = ""
    Public Property manga As String = ""
    Public Property eslora As String = ""
    Public Property calado As String = ""
    Public Property mmsi As String = ""
    Public Property fechaeta As String = ""
    Public Property fechaetf As String = ""
    Public Property nidpais_origen As String = ""
    Public Property nidpais_destino As String = ""
    Public Property nidpuerto_origen As String = ""
    Public Property nidpuerto_destino As String = ""
    Public Property pais_origen As String = ""
    Public Property pais_destino As String = ""
    Public Property puerto_origen As String = ""
    Public Property puerto_destino As String = ""
    Public Property facturar As String = ""
    Public Property observaciones As String = ""
    Public Property motivocancelacion As String = ""
    Public Property MotivoNocancelacion As String = ""
    Public Property SeApruebaCancelacion As String = ""
    Public Property nidempRemolcador As String = ""
    Public Property nombreRemolcador As String = ""
    Public Property nidempPilotos As String = ""
    Public Property nombrePilotos As String = ""
    Public Property nidcargaimpo As String = ""
    Public Property cargaimpo As String = ""
    Public Property desccargaimpo As String = ""
    Public Property tonelaje_impo As String = ""
    Public Property descargaxdia As String = ""
    Public Property nidcargaexpo As String = ""
    Public Property cargaexpo As String = ""
    Public Property desccargaexpo As String = ""
    Public Property tonelaje_expo As String = ""
    Public Property cargaxdia As String = ""
    Public Property nidcargacabent As String = ""
    Public Property cargacabent As String = ""
    Public Property desccargacabent As String = ""
    Public Property tonelajeCabent As String = ""
    Public Property descargaxdiacabent As String = ""
    Public Property nidcargacabsal As String = ""
    Public Property cargacabsal As String = ""
    Public Property desccargacabsal As String = ""
    Public Property tonelajeCabsal As String = ""
    Public Property cargaxdiacabsal As String = ""
    Public Property estadoDelBuque As String = ""
    Public Property tieneManifiestoCargado As String = ""
    Public Property Modifico_Archivos As String = ""
    Public Property Modifico_Maniobristas As String = ""
    Public Property Modifico_Navieras As String = ""
    Public Property Modifico_Operaciones As String = ""
    Public Property FirmaElectronica As String = ""
    Public Property operaciones As clAvisoArriboOperacion()
    Public Property Maniobristas As clAvisoArriboManiobrista()
    Public Property navieras As clAvisoArriboNaviera()
    Public Property anexos As clDocumentoAnexo()
End Class

''' <summary>A vessel operation (service) requested in an arrival notice.</summary>
Public Class clAvisoArriboOperacion
    Public Property nidavisoarribo As String = ""
    Public Property nidbuqueoperacion As String = ""
    Public Property nombre_operacion As String = ""
End Class

''' <summary>A stevedoring company named in an arrival notice.</summary>
Public Class clAvisoArriboManiobrista
    Public Property nidavisoarribo As String = ""
    Public Property nidempresa As String = ""
    Public Property nombre_maniobrista As String = ""
End Class

''' <summary>A shipping line named in an arrival notice.</summary>
Public Class clAvisoArriboNaviera
    Public Property nidavisoarribo As String = ""
    Public Property nidempresa As String = ""
    Public Property nombre_naviera As String = ""
End Class
