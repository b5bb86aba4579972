Imports System.Windows.Forms

Namespace VbTests.Aduana009

    ''' <summary>
    ''' The catalogs the labelling (009) and fuel supply (011) screens read from catalogos\, written as
    ''' ConsultaCatalogos writes them (each table of the Catalogos data set to catalogos\&lt;TABLE&gt;.xml,
    ''' upper case, with its schema), and the vessels of catalogos.xml that the vessel search shows, into
    ''' the program's folder that the 003 fixture holds. The files are put back as they were on Dispose.
    ''' </summary>
    Public Class CatalogosDelPrograma
        Implements IDisposable

        Private ReadOnly respaldos As New Dictionary(Of String, Byte())

        Public Sub New()
            Dim catalogos As New MdlGeneralesEX.Catalogos
            Escribir(catalogos.Tables("RECINTOS"), {"8", "RFNORTE", "Recinto Fiscal Norte", "8"}, {"1", "API", "Administración Portuaria Valmelix", "1"})
            Escribir(Tabla(catalogos, "TIPO_UNIDADES", "NID", "DESCRIPCION", "CBAJA"), {"1", "PIEZA", "0"}, {"2", "CAJA", "0"})
            Escribir(Tabla(catalogos, "TIPO_COMBUSTIBLE", "NID", "NOMBRE", "CBAJA"), {"1", "DIESEL MARINO", "0"}, {"2", "COMBUSTOLEO", "0"})

            Dim general As String = Respaldar("catalogos.xml")
            Dim buques As New MdlGeneralesEX.Catalogos
            If File.Exists(general) Then buques.ReadXml(general, XmlReadMode.IgnoreSchema)
            buques.BUQUES.AddBUQUESRow("101", "Estrella del Golfo", "6", "PANAMA", "1", "11.5", "210", "4", "32000", "32", "18", "IMO9100101", "HP-1011", "18000", "352000101")
            buques.WriteXml(general, XmlWriteMode.IgnoreSchema)
        End Sub

        Private Shared Function Tabla(ByVal catalogos As DataSet, ByVal nombre As String, ByVal ParamArray columnas() As String) As DataTable
            Dim datos As DataTable = catalogos.Tables.Add(nombre)
            For Each columna As String In columnas
                datos.Columns.Add(columna, GetType(String))
            Next
            Return datos
        End Function

        Private Sub Escribir(ByVal datos As DataTable, ByVal ParamArray renglones As String()())
            For Each renglon As String() In renglones
                datos.Rows.Add(renglon)
            Next
            datos.WriteXml(Respaldar(Path.Combine("catalogos", datos.TableName & ".xml")), XmlWriteMode.WriteSchema)
        End Sub

        Private Function Respaldar(ByVal nombre As String) As String
            Dim ruta As String = Path.Combine(Application.StartupPath, nombre)
            respaldos(ruta) = If(File.Exists(ruta), File.ReadAllBytes(ruta), Nothing)
            Directory.CreateDirectory(Path.GetDirectoryName(ruta))
            Return ruta
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each par In respaldos
                If par.Value Is Nothing Then File.Delete(par.Key) Else File.WriteAllBytes(par.Key, par.Value)
            Next
        End Sub
    End Class

End Namespace
