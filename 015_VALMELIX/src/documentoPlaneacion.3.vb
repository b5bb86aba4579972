' Creates a vessel planning document and digitally signs it, both through the shared
' gobjDocumento. The generation step fills in its type, creation time, description and subject,
' gets its code and keeps its nid before handing off to the detail step. The signing step builds a
' dataset from the document's XML file and passes it to the signing process. Both steps read the
' same object.
Imports CN_Negocios
Imports CN_Datos
Imports System.Xml
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

#Region "Declaracion de Variables"
    '-----------CLASES-----------
#End Region

#Region "Metodos y Funciones"

    Private Function generacionDeDocumento() As Boolean
        Dim blnRegresa As Boolean = False
        Dim strCodigo As String
        Dim strNextPK As String = ""

        strCodigo = ""
        gobjDocumento.tipodocumento = enumTipoDocumento.PlaneacionBuques
        ' Stores the picker's value as text in 24-hour year-month-day format with seconds.
        gobjDocumento.fechacreacion = Format(CDate(dtpFechaDeCreacion.Value), "yyyy-MM-dd HH:mm:ss")
        gobjDocumento.descripcion = "Planeacion de Buques"
        gobjDocumento.asunto = "Planeacion de Buques"
        gobjDocumento.nidempresadestino = ""
        strCodigo = gobjDocumento.obtenerCodigoDeDocumento()
        strNid_documento = gobjDocumento.nid
        ' The result is exactly what the detail step returns.
        blnRegresa = generacionDeDocumentoDetalle()
        Return blnRegresa

    End Function

    Private Function firmarDocumentoDigitalmente()
        Dim blnRegFirmaDoc As Boolean
        Dim objdsDocumento As DS_doctoPlaneacion
        Dim strRutaXSLT As String
        Dim strRutaXML As String = gobjDocumento.codigo & ".xml"
        ' For code "ABC", the files are "ABC.xml" and "fABC.xml".
        strRutaXSLT = "f" & gobjDocumento.codigo & ".xml"
        objdsDocumento = New DS_doctoPlaneacion
        blnRegFirmaDoc = False
        'La funcion returna un un dataset, este se envia a la funcion para firmarlo ': mostrarProcesoDeFirma( ... ,objDataSet, ...)
        objdsDocumento = CType(crearDocumentoParaFirma(strRutaXML), DS_doctoPlaneacion)
        ' If no dataset comes back, signing is skipped and the result stays False.
        If objdsDocumento IsNot Nothing Then
            blnRegFirmaDoc = mostrarProcesoDeFirma(objdsDocumento, strRutaXML, strRutaXSLT, Me, gobjDocumento.nid, Nothing, gobjDocumento.tipodocumento, True)
        End If
        Return blnRegFirmaDoc
    End Function

#End Region

End Class
