Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub TRANSPORTESRowChangeEventHandler(ByVal sender As Object, ByVal e As TRANSPORTESRowChangeEvent)
    
    Public Delegate Sub DEMORASRowChangeEventHandler(ByVal sender As Object, ByVal e As DEMORASRowChangeEvent)
    
    Public Delegate Sub EMBALAJESRowChangeEventHandler(ByVal sender As Object, ByVal e As EMBALAJESRowChangeEvent)
    
    Public Delegate Sub EMPRESASRowChangeEventHandler(ByVal sender As Object, ByVal e As EMPRESASRowChangeEvent)
    
    Public Delegate Sub EMPRESA_ROLRowChangeEventHandler(ByVal sender As Object, ByVal e As EMPRESA_ROLRowChangeEvent)
    
    Public Delegate Sub EMP_PILOTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_PILOTOSRowChangeEvent)
    
    Public Delegate Sub EMP_RECINTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_RECINTOSRowChangeEvent)
    
    Public Delegate Sub EMP_REMOLCADORESRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_REMOLCADORESRowChangeEvent)
    
    Public Delegate Sub RECINTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As RECINTOSRowChangeEvent)
    
    Public Delegate Sub EMP_TRANSPORTESRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_TRANSPORTESRowChangeEvent)
    
    Public Delegate Sub EMP_MANIOBRISTASRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_MANIOBRISTASRowChangeEvent)
    
    Public Delegate Sub EQUIPOSRowChangeEventHandler(ByVal sender As Object, ByVal e As EQUIPOSRowChangeEvent)
    
    Public Delegate Sub ESTADOSDOCRowChangeEventHandler(ByVal sender As Object, ByVal e As ESTADOSDOCRowChangeEvent)
    
    Public Delegate Sub IMORowChangeEventHandler(ByVal sender As Object, ByVal e As IMORowChangeEvent)
    
    Public Delegate Sub IMODIVISIONRowChangeEventHandler(ByVal sender As Object, ByVal e As IMODIVISIONRowChangeEvent)
    
    Public Delegate Sub MODELOSRowChangeEventHandler(ByVal sender As Object, ByVal e As MODELOSRowChangeEvent)
    
    Public Delegate Sub MANIOBRISTASRowChangeEventHandler(ByVal sender As Object, ByVal e As MANIOBRISTASRowChangeEvent)
    
    Public Delegate Sub MARCASRowChangeEventHandler(ByVal sender As Object, ByVal e As MARCASRowChangeEvent)
    
    Public Delegate Sub MUELLESDISPONIBLESRowChangeEventHandler(ByVal sender As Object, ByVal e As MUELLESDISPONIBLESRowChangeEvent)
    
    Public Delegate Sub MUELLESRowChangeEventHandler(ByVal sender As Object, ByVal e As MUELLESRowChangeEvent)
    
    Public Delegate Sub NAVIERASRowChangeEventHandler(ByVal sender As Object, ByVal e As NAVIERASRowChangeEvent)
    
    Public Delegate Sub PAISESRowChangeEventHandler(ByVal sender As Object, ByVal e As PAISESRowChangeEvent)
    
    Public Delegate Sub PILOTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As PILOTOSRowChangeEvent)
    
    Public Delegate Sub PRODUCTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As PRODUCTOSRowChangeEvent)
    
    Public Delegate Sub PUERTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As PUERTOSRowChangeEvent)
    
    Public Delegate Sub REGIMENESRowChangeEventHandler(ByVal sender As Object, ByVal e As REGIMENESRowChangeEvent)
    
    Public Delegate Sub REMOLCADORESRowChangeEventHandler(ByVal sender As Object, ByVal e As REMOLCADORESRowChangeEvent)
    
    Public Delegate Sub ROLESUSUARIORowChangeEventHandler(ByVal sender As Object, ByVal e As ROLESUSUARIORowChangeEvent)
    
    Public Delegate Sub SUCESOSRowChangeEventHandler(ByVal sender As Object, ByVal e As SUCESOSRowChangeEvent)
    
    Public Delegate Sub TERMINO_CARGARowChangeEventHandler(ByVal sender As Object, ByVal e As TERMINO_CARGARowChangeEvent)
    
    Public Delegate Sub TIPOS_ARTICULOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_ARTICULOSRowChangeEvent)
    
    Public Delegate Sub TIPOS_CARGARowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_CARGARowChangeEvent)
    
    Public Delegate Sub TIPOS_CONTENEDORRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_CONTENEDORRowChangeEvent)
    
    Public Delegate Sub TIPO_DOCUMENTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPO_DOCUMENTOSRowChangeEvent)
    
    Public Delegate Sub PUERTO_SAM3RowChangeEventHandler(ByVal sender As Object, ByVal e As PUERTO_SAM3RowChangeEvent)
    
    Public Delegate Sub CONFIGURACION_SAMM3RowChangeEventHandler(ByVal sender As Object, ByVal e As CONFIGURACION_SAMM3RowChangeEvent)
    
    Public Delegate Sub TIPOACCESO_PERSONALRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOACCESO_PERSONALRowChangeEvent)
    
    Public Delegate Sub TIPOARCHIVO_ACCESORowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOARCHIVO_ACCESORowChangeEvent)
    
    Public Delegate Sub TIPOEMPRESA_ACCESORowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOEMPRESA_ACCESORowChangeEvent)
    
    Public Delegate Sub TIPOPERSONAL_ACCESORowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOPERSONAL_ACCESORowChangeEvent)
    
    Public Delegate Sub TIPOSOLICITUD_ACCESORowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOSOLICITUD_ACCESORowChangeEvent)
    
    Public Delegate Sub TIPOSOLICITUD_TRAMITERowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOSOLICITUD_TRAMITERowChangeEvent)
    
    Public Delegate Sub TIPOTRAMITE_ACCESORowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOTRAMITE_ACCESORowChangeEvent)
    
    Public Delegate Sub ROLESEMPRESARowChangeEventHandler(ByVal sender As Object, ByVal e As ROLESEMPRESARowChangeEvent)
    
    Public Delegate Sub CONDUCTORESRowChangeEventHandler(ByVal sender As Object, ByVal e As CONDUCTORESRowChangeEvent)
    
    Public Delegate Sub TIPOSMOVRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOSMOVRowChangeEvent)
    
    Public Delegate Sub CONCEPTOSMOVRowChangeEventHandler(ByVal sender As Object, ByVal e As CONCEPTOSMOVRowChangeEvent)
    
End Class
