''' <summary>
''' Port-access single form (document type 19): the request header, the people and vehicles it covers
''' with their files, and the document's attachments. clDocumento converts it to and from
''' WSEDIV2ControlEJB.ClsFormatoUnico.
''' </summary>
Public Class clFormatoUnico
    Public Property Nid As String = ""
    Public Property NidDocumento As String = ""
    Public Property NidEmpresa As String = ""
    Public Property Patente As String = ""
    Public Property NombreAgenteAduanal As String = ""
    Public Property RazonSocialSolicitante As String = ""
    Public Property RepresentanteLegal As String = ""
    Public Property NombreResponsable As String = ""
    Public Property EmpresaProveedora As String = ""
    Public Property TipoEmpresaAcceso As String = ""
    Public Property NombreTipoEmpresaAcceso As String = ""
    Public Property TipoTramite As String = ""
    Public Property NombreTipoTramite As String = ""
    Public Property TipoSolicitudAcceso As String = ""
    Public Property NombreTipoSolicitudAcceso As String = ""
    Public Property NidAreaTrabajo As String = ""
    Public Property NombreAreaTrabajo As String = ""
    Public Property NombreAreaEspecifica As String = ""
    Public Property MotivoActividad As String = ""
    Public Property Observaciones As String = ""
    Public Property FechaActualizacion As String = ""
    Public Property FechaEntrega As String = ""
    Public Property FechaInicioVigencia As String = ""
    Public Property FechaFinVigencia As String = ""
    Public Property CantidadEntregada As String = ""
    Public Property entregaCredencial As String = ""
    Public Property IDCredencialAcuseRecibo As String = ""
    Public Property NombreAcuseRecibo As String = ""
    Public Property ModificoPersonal As String = ""
    Public Property ModificoVehiculos As String = ""
    Public Property FirmaElectronica As String = ""
    Public Property Personal As clFormatoUnicoPersonal()
    Public Property Vehiculos As clFormatoUnicoVehiculo()
    Public Property Archivos As clDocumentoAnexo()
End Class

''' <summary>A person the access form covers; NidPadre is the form's Nid.</summary>
Public Class clFormatoUnicoPersonal
    Public Property Nid As String = ""
    Public Property NidPadre As String = ""
    Public Property TipoPersonal As String = ""
    Public Property NombreTipoPersonal As String = ""
    Public Property TipoAcceso As String = ""
    Public Property NombreTipoAcceso As String = ""
    Public Property Nombre As String = ""
    Public Property ApellidoPat As String = ""
    Public Property ApellidoMat As String = ""
    Public Property Rfc As String = ""
    Public Property Curp As String = ""
    Public Property Nss As String = ""
    Public Property FechaNacimiento As String = ""
    Public Property Folio As String = ""
    Public Property Credencial As String = ""
    Public Property Archivos As clFormatoUnicoPersonalArchivo()
End Class

''' <summary>A file of a person; NidPadre is the person's Nid.</summary>
Public Class clFormatoUnicoPersonalArchivo
    Public Property Nid As String = ""
    Public Property NidFormatoUnico As String = ""
    Public Property NidPadre As String = ""
    Public Property Nombre As String = ""
    Public Property TipoArchivo As String = ""
    Public Property Archivo As Byte()
End Class

''' <summary>A vehicle the access form covers; NidPadre is the form's Nid.</summary>
Public Class clFormatoUnicoVehiculo
    Public Property Nid As String = ""
    Public Property NidPadre As String = ""
    Public Property NidMarca As String = ""
    Public Property NombreMarca As String = ""
    Public Property NidModelo As String = ""
    Public Property NombreModelo As String = ""
    Public Property Vin As String = ""
    Public Property Folio As String = ""
    Public Property FechaVigenciaPoliza As String = ""
    Public Property Poliza As String = ""
    Public Property Placa As String = ""
    Public Property Color As String = ""
    Public Property Observaciones As String = ""
    Public Property Archivos As clFormatoUnicoVehiculoArchivo()
End Class

''' <summary>A file of a vehicle; NidPadre is the vehicle's Nid.</summary>
Public Class clFormatoUnicoVehiculoArchivo
    Public Property Nid As String = ""
    Public Property NidFormatoUnico As String = ""
    Public Property NidPadre As String = ""
    Public Property Nombre As String = ""
    Public Property TipoArchivo As String = ""
    Public Property Archivo As Byte()
End Class
