Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLEVEHICULO_DUPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_AuxDoctoSolicitudMultiple = New DS_AuxDoctoSolicitudMultiple()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SOLMULTIPLEVEHICULO_DUPDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SOLMULTIPLE_FRECUENTEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTipoManiobra As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnPuertoDestino As Global.System.Data.DataColumn
        
        Private columnNombrePuertoDestino As Global.System.Data.DataColumn
        
        Private columnPuertoDescarga As Global.System.Data.DataColumn
        
        Private columnNombrePuertoDescarga As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnNombreBuque As Global.System.Data.DataColumn
        
        Private columnPatente As Global.System.Data.DataColumn
        
        Private columnPedimento As Global.System.Data.DataColumn
        
        Private columnRegimen As Global.System.Data.DataColumn
        
        Private columnBooking As Global.System.Data.DataColumn
        
        Private columnVid As Global.System.Data.DataColumn
        
        Private columnConocimiento As Global.System.Data.DataColumn
        
        Private columnRegistro As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnRfc As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCiudad As Global.System.Data.DataColumn
        
        Private columnCP As Global.System.Data.DataColumn
        
        Private columnRecintoOrigen As Global.System.Data.DataColumn
        
        Private columnNombreRecintoOrigen As Global.System.Data.DataColumn
        
        Private columnRecintoDestino As Global.System.Data.DataColumn
        
        Private columnNombreRecintoDestino As Global.System.Data.DataColumn
        
        Private columnLineaTransportista As Global.System.Data.DataColumn
        
        Private columnChofer As Global.System.Data.DataColumn
        
        Private columnPlacas As Global.System.Data.DataColumn
        
        Private columnNoEconomico As Global.System.Data.DataColumn
        
        Private columnNoLicencia As Global.System.Data.DataColumn
        
        Private columnDCEmpAduanal As Global.System.Data.DataColumn
        
        Private columnNombreEmpAduanal As Global.System.Data.DataColumn
        
        Private columnRFCResponsable As Global.System.Data.DataColumn
        
        Private columnNombreResponsable As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        Private columnEmbalaje As Global.System.Data.DataColumn
        
        Private columnDescEmbalaje As Global.System.Data.DataColumn
        
        Private columnMarcas As Global.System.Data.DataColumn
        
        Private columnDescMercancia As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnImo As Global.System.Data.DataColumn
        
        Private columnVoluminoso As Global.System.Data.DataColumn
        
        Private columnUn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLMULTIPLE_FRECUENTE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoManiobraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoManiobra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuertoDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombrePuertoDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombrePuertoDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuertoDescargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoDescarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombrePuertoDescargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombrePuertoDescarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreBuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PedimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBooking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConocimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConocimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RfcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CiudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCiudad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecintoOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecintoOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreRecintoOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreRecintoOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecintoDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecintoDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreRecintoDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreRecintoDestino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LineaTransportistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaTransportista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChoferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChofer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoEconomicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoEconomico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoLicenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoLicencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DCEmpAduanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCEmpAduanal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreEmpAduanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmpAduanal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCResponsable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreResponsable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmbalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmbalaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescEmbalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescEmbalaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarcasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescMercanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMercancia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VoluminosoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoluminoso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLE_FRECUENTERow
            Get
                Return CType(Me.Rows(index),SOLMULTIPLE_FRECUENTERow)
            End Get
        End Property
        
        Public Event SOLMULTIPLE_FRECUENTERowChanging As SOLMULTIPLE_FRECUENTERowChangeEventHandler
        
        Public Event SOLMULTIPLE_FRECUENTERowChanged As SOLMULTIPLE_FRECUENTERowChangeEventHandler
        
        Public Event SOLMULTIPLE_FRECUENTERowDeleting As SOLMULTIPLE_FRECUENTERowChangeEventHandler
        
        Public Event SOLMULTIPLE_FRECUENTERowDeleted As SOLMULTIPLE_FRECUENTERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLMULTIPLE_FRECUENTERow(ByVal row As SOLMULTIPLE_FRECUENTERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLMULTIPLE_FRECUENTERow( _
                    ByVal TipoManiobra As String,  _
                    ByVal Estado As String,  _
                    ByVal Articulo As String,  _
                    ByVal PuertoDestino As String,  _
                    ByVal NombrePuertoDestino As String,  _
                    ByVal PuertoDescarga As String,  _
                    ByVal NombrePuertoDescarga As String,  _
                    ByVal Buque As String,  _
                    ByVal NombreBuque As String,  _
                    ByVal Patente As String,  _
                    ByVal Pedimento As String,  _
                    ByVal Regimen As String,  _
                    ByVal Booking As String,  _
                    ByVal Vid As String,  _
                    ByVal Conocimiento As String,  _
                    ByVal Registro As String,  _
                    ByVal Cliente As String,  _
                    ByVal Rfc As String,  _
                    ByVal Direccion As String,  _
                    ByVal Ciudad As String,  _
                    ByVal CP As String,  _
                    ByVal RecintoOrigen As String,  _
                    ByVal NombreRecintoOrigen As String,  _
                    ByVal RecintoDestino As String,  _
                    ByVal NombreRecintoDestino As String,  _
                    ByVal LineaTransportista As String,  _
                    ByVal Chofer As String,  _
                    ByVal Placas As String,  _
                    ByVal NoEconomico As String,  _
                    ByVal NoLicencia As String,  _
                    ByVal DCEmpAduanal As String,  _
                    ByVal NombreEmpAduanal As String,  _
                    ByVal RFCResponsable As String,  _
                    ByVal NombreResponsable As String,  _
                    ByVal Representante As String,  _
                    ByVal Embalaje As String,  _
                    ByVal DescEmbalaje As String,  _
                    ByVal Marcas As String,  _
                    ByVal DescMercancia As String,  _
                    ByVal Cantidad As String,  _
                    ByVal Peso As String,  _
                    ByVal Imo As String,  _
                    ByVal Voluminoso As String,  _
                    ByVal Un As String) As SOLMULTIPLE_FRECUENTERow
            Dim rowSOLMULTIPLE_FRECUENTERow As SOLMULTIPLE_FRECUENTERow = CType(Me.NewRow,SOLMULTIPLE_FRECUENTERow)
            Dim columnValuesArray() As Object = New Object() {TipoManiobra, Estado, Articulo, PuertoDestino, NombrePuertoDestino, PuertoDescarga, NombrePuertoDescarga, Buque, NombreBuque, Patente, Pedimento, Regimen, Booking, Vid, Conocimiento, Registro, Cliente, Rfc, Direccion, Ciudad, CP, RecintoOrigen, NombreRecintoOrigen, RecintoDestino, NombreRecintoDestino, LineaTransportista, Chofer, Placas, NoEconomico, NoLicencia, DCEmpAduanal, NombreEmpAduanal, RFCResponsable, NombreResponsable, Representante, Embalaje, DescEmbalaje, Marcas, DescMercancia, Cantidad, Peso, Imo, Voluminoso, Un}
            rowSOLMULTIPLE_FRECUENTERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLMULTIPLE_FRECUENTERow)
            Return rowSOLMULTIPLE_FRECUENTERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLMULTIPLE_FRECUENTEDataTable = CType(MyBase.Clone,SOLMULTIPLE_FRECUENTEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLMULTIPLE_FRECUENTEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTipoManiobra = MyBase.Columns("TipoManiobra")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnPuertoDestino = MyBase.Columns("PuertoDestino")
            Me.columnNombrePuertoDestino = MyBase.Columns("NombrePuertoDestino")
            Me.columnPuertoDescarga = MyBase.Columns("PuertoDescarga")
            Me.columnNombrePuertoDescarga = MyBase.Columns("NombrePuertoDescarga")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnNombreBuque = MyBase.Columns("NombreBuque")
            Me.columnPatente = MyBase.Columns("Patente")
            Me.columnPedimento = MyBase.Columns("Pedimento")
            Me.columnRegimen = MyBase.Columns("Regimen")
            Me.columnBooking = MyBase.Columns("Booking")
            Me.columnVid = MyBase.Columns("Vid")
            Me.columnConocimiento = MyBase.Columns("Conocimiento")
            Me.columnRegistro = MyBase.Columns("Registro")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnRfc = MyBase.Columns("Rfc")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCiudad = MyBase.Columns("Ciudad")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnRecintoOrigen = MyBase.Columns("RecintoOrigen")
            Me.columnNombreRecintoOrigen = MyBase.Columns("NombreRecintoOrigen")
            Me.columnRecintoDestino = MyBase.Columns("RecintoDestino")
            Me.columnNombreRecintoDestino = MyBase.Columns("NombreRecintoDestino")
            Me.columnLineaTransportista = MyBase.Columns("LineaTransportista")
            Me.columnChofer = MyBase.Columns("Chofer")
            Me.columnPlacas = MyBase.Columns("Placas")
            Me.columnNoEconomico = MyBase.Columns("NoEconomico")
            Me.columnNoLicencia = MyBase.Columns("NoLicencia")
            Me.columnDCEmpAduanal = MyBase.Columns("DCEmpAduanal")
            Me.columnNombreEmpAduanal = MyBase.Columns("NombreEmpAduanal")
            Me.columnRFCResponsable = MyBase.Columns("RFCResponsable")
            Me.columnNombreResponsable = MyBase.Columns("NombreResponsable")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnEmbalaje = MyBase.Columns("Embalaje")
            Me.columnDescEmbalaje = MyBase.Columns("DescEmbalaje")
            Me.columnMarcas = MyBase.Columns("Marcas")
            Me.columnDescMercancia = MyBase.Columns("DescMercancia")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnImo = MyBase.Columns("Imo")
            Me.columnVoluminoso = MyBase.Columns("Voluminoso")
            Me.columnUn = MyBase.Columns("Un")
        End Sub
        
    End Class
    
End Class
