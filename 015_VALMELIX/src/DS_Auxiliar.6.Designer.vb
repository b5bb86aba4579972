Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EDO_MERCANCIADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_edoCuenta As Global.System.Data.DataColumn
        
        Private columnvid As Global.System.Data.DataColumn
        
        Private columnvid_exportacion As Global.System.Data.DataColumn
        
        Private columnbuque As Global.System.Data.DataColumn
        
        Private columnnombre_buque As Global.System.Data.DataColumn
        
        Private columnpuerto As Global.System.Data.DataColumn
        
        Private columnid_mcia As Global.System.Data.DataColumn
        
        Private columnnaviera As Global.System.Data.DataColumn
        
        Private columnag_aduanal As Global.System.Data.DataColumn
        
        Private columnf_zarpe As Global.System.Data.DataColumn
        
        Private columnh_zarpe As Global.System.Data.DataColumn
        
        Private columnf_entrega As Global.System.Data.DataColumn
        
        Private columnh_entrega As Global.System.Data.DataColumn
        
        Private columnmarca As Global.System.Data.DataColumn
        
        Private columndesc_mcia As Global.System.Data.DataColumn
        
        Private columnembalaje As Global.System.Data.DataColumn
        
        Private columnptda_mcia As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnpeso As Global.System.Data.DataColumn
        
        Private columnptda_cont As Global.System.Data.DataColumn
        
        Private columnnum_cont As Global.System.Data.DataColumn
        
        Private columnsello As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columncapacidad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EDO_MERCANCIA"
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
        Public ReadOnly Property id_edoCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_edoCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vid_exportacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvid_exportacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property buqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombre_buqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre_buque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property puertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpuerto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_mciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property navieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaviera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ag_aduanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnag_aduanal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property f_zarpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_zarpe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property h_zarpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_zarpe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property f_entregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property h_entregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_mciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property embalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnembalaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptda_mciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptda_mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpeso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptda_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptda_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property selloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property capacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncapacidad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EDO_MERCANCIARow
            Get
                Return CType(Me.Rows(index),EDO_MERCANCIARow)
            End Get
        End Property
        
        Public Event EDO_MERCANCIARowChanging As EDO_MERCANCIARowChangeEventHandler
        
        Public Event EDO_MERCANCIARowChanged As EDO_MERCANCIARowChangeEventHandler
        
        Public Event EDO_MERCANCIARowDeleting As EDO_MERCANCIARowChangeEventHandler
        
        Public Event EDO_MERCANCIARowDeleted As EDO_MERCANCIARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEDO_MERCANCIARow(ByVal row As EDO_MERCANCIARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEDO_MERCANCIARow(ByVal parentEDO_SALDORowByFK_EDO_SALDO_EDO_MERCANCIA As EDO_SALDORow, ByVal vid As String, ByVal vid_exportacion As String, ByVal buque As String, ByVal nombre_buque As String, ByVal puerto As String, ByVal id_mcia As String, ByVal naviera As String, ByVal ag_aduanal As String, ByVal f_zarpe As String, ByVal h_zarpe As String, ByVal f_entrega As String, ByVal h_entrega As String, ByVal marca As String, ByVal desc_mcia As String, ByVal embalaje As String, ByVal ptda_mcia As String, ByVal cantidad As String, ByVal peso As String, ByVal ptda_cont As String, ByVal num_cont As String, ByVal sello As String, ByVal estado As String, ByVal capacidad As String) As EDO_MERCANCIARow
            Dim rowEDO_MERCANCIARow As EDO_MERCANCIARow = CType(Me.NewRow,EDO_MERCANCIARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vid, vid_exportacion, buque, nombre_buque, puerto, id_mcia, naviera, ag_aduanal, f_zarpe, h_zarpe, f_entrega, h_entrega, marca, desc_mcia, embalaje, ptda_mcia, cantidad, peso, ptda_cont, num_cont, sello, estado, capacidad}
            If (Not (parentEDO_SALDORowByFK_EDO_SALDO_EDO_MERCANCIA) Is Nothing) Then
                columnValuesArray(0) = parentEDO_SALDORowByFK_EDO_SALDO_EDO_MERCANCIA(0)
            End If
            rowEDO_MERCANCIARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEDO_MERCANCIARow)
            Return rowEDO_MERCANCIARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EDO_MERCANCIADataTable = CType(MyBase.Clone,EDO_MERCANCIADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EDO_MERCANCIADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_edoCuenta = MyBase.Columns("id_edoCuenta")
            Me.columnvid = MyBase.Columns("vid")
            Me.columnvid_exportacion = MyBase.Columns("vid_exportacion")
            Me.columnbuque = MyBase.Columns("buque")
            Me.columnnombre_buque = MyBase.Columns("nombre_buque")
            Me.columnpuerto = MyBase.Columns("puerto")
            Me.columnid_mcia = MyBase.Columns("id_mcia")
            Me.columnnaviera = MyBase.Columns("naviera")
            Me.columnag_aduanal = MyBase.Columns("ag_aduanal")
            Me.columnf_zarpe = MyBase.Columns("f_zarpe")
            Me.columnh_zarpe = MyBase.Columns("h_zarpe")
            Me.columnf_entrega = MyBase.Columns("f_entrega")
            Me.columnh_entrega = MyBase.Columns("h_entrega")
            Me.columnmarca = MyBase.Columns("marca")
            Me.columndesc_mcia = MyBase.Columns("desc_mcia")
            Me.columnembalaje = MyBase.Columns("embalaje")
            Me.columnptda_mcia = MyBase.Columns("ptda_mcia")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnpeso = MyBase.Columns("peso")
            Me.columnptda_cont = MyBase.Columns("ptda_cont")
            Me.columnnum_cont = MyBase.Columns("num_cont")
            Me.columnsello = MyBase.Columns("sello")
            Me.columnestado = MyBase.Columns("estado")
            Me.columncapacidad = MyBase.Columns("capacidad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_edoCuenta = New Global.System.Data.DataColumn("id_edoCuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_edoCuenta)
            Me.columnvid = New Global.System.Data.DataColumn("vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvid)
            Me.columnvid_exportacion = New Global.System.Data.DataColumn("vid_exportacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvid_exportacion)
            Me.columnbuque = New Global.System.Data.DataColumn("buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuque)
            Me.columnnombre_buque = New Global.System.Data.DataColumn("nombre_buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_buque)
            Me.columnpuerto = New Global.System.Data.DataColumn("puerto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpuerto)
            Me.columnid_mcia = New Global.System.Data.DataColumn("id_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_mcia)
            Me.columnnaviera = New Global.System.Data.DataColumn("naviera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaviera)
            Me.columnag_aduanal = New Global.System.Data.DataColumn("ag_aduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnag_aduanal)
            Me.columnf_zarpe = New Global.System.Data.DataColumn("f_zarpe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_zarpe)
            Me.columnh_zarpe = New Global.System.Data.DataColumn("h_zarpe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_zarpe)
            Me.columnf_entrega = New Global.System.Data.DataColumn("f_entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_entrega)
            Me.columnh_entrega = New Global.System.Data.DataColumn("h_entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_entrega)
            Me.columnmarca = New Global.System.Data.DataColumn("marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarca)
            Me.columndesc_mcia = New Global.System.Data.DataColumn("desc_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_mcia)
            Me.columnembalaje = New Global.System.Data.DataColumn("embalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnembalaje)
            Me.columnptda_mcia = New Global.System.Data.DataColumn("ptda_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptda_mcia)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnpeso = New Global.System.Data.DataColumn("peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpeso)
            Me.columnptda_cont = New Global.System.Data.DataColumn("ptda_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptda_cont)
            Me.columnnum_cont = New Global.System.Data.DataColumn("num_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_cont)
            Me.columnsello = New Global.System.Data.DataColumn("sello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsello)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columncapacidad = New Global.System.Data.DataColumn("capacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncapacidad)
            Me.columnvid.Caption = "Viaje"
            Me.columnvid_exportacion.Caption = "Viaje Exp"
            Me.columnbuque.Caption = "ID Buque"
            Me.columnnombre_buque.Caption = "Nombre del Buque"
            Me.columnpuerto.Caption = "Puerto"
            Me.columnid_mcia.Caption = "Conocimiento o Folio"
            Me.columnnaviera.Caption = "ID Naviera"
            Me.columnag_aduanal.Caption = "ID Ag_aduanal"
            Me.columnf_zarpe.Caption = "Fecha de Zarpe"
            Me.columnh_zarpe.Caption = "Hora de Zarpe"
            Me.columnf_entrega.Caption = "Fecha Entrada"
            Me.columnh_entrega.Caption = "Hora Entrada"
            Me.columnmarca.Caption = "Marca"
            Me.columndesc_mcia.Caption = "Descripcion Mcia"
            Me.columnembalaje.Caption = "ID Embalaje"
            Me.columnptda_mcia.Caption = "PtdaMcia"
            Me.columncantidad.Caption = "Cantidad"
            Me.columnpeso.Caption = "Peso"
            Me.columnptda_cont.Caption = "PtdaCont"
            Me.columnnum_cont.Caption = "Contenedor"
            Me.columnsello.Caption = "Sello"
            Me.columnestado.Caption = "Estado"
            Me.columncapacidad.Caption = "Capacidad"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEDO_MERCANCIARow() As EDO_MERCANCIARow
            Return CType(Me.NewRow,EDO_MERCANCIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EDO_MERCANCIARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EDO_MERCANCIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EDO_MERCANCIARowChangedEvent) Is Nothing) Then
                RaiseEvent EDO_MERCANCIARowChanged(Me, New EDO_MERCANCIARowChangeEvent(CType(e.Row,EDO_MERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EDO_MERCANCIARowChangingEvent) Is Nothing) Then
                RaiseEvent EDO_MERCANCIARowChanging(Me, New EDO_MERCANCIARowChangeEvent(CType(e.Row,EDO_MERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EDO_MERCANCIARowDeletedEvent) Is Nothing) Then
                RaiseEvent EDO_MERCANCIARowDeleted(Me, New EDO_MERCANCIARowChangeEvent(CType(e.Row,EDO_MERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EDO_MERCANCIARowDeletingEvent) Is Nothing) Then
                RaiseEvent EDO_MERCANCIARowDeleting(Me, New EDO_MERCANCIARowChangeEvent(CType(e.Row,EDO_MERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEDO_MERCANCIARow(ByVal row As EDO_MERCANCIARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Auxiliar = New DS_Auxiliar
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EDO_MERCANCIADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class REG_EMPRESADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_EMPRESA As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnDIRECCION As Global.System.Data.DataColumn
        
        Private columnCIUDAD As Global.System.Data.DataColumn
        
        Private columnCP As Global.System.Data.DataColumn
        
        Private columnREPRESENTANTE As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnPATENTE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "REG_EMPRESA"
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
        Public ReadOnly Property ID_EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_EMPRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIRECCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIUDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIUDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REPRESENTANTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPRESENTANTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PATENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATENTE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As REG_EMPRESARow
            Get
                Return CType(Me.Rows(index),REG_EMPRESARow)
            End Get
        End Property
        
        Public Event REG_EMPRESARowChanging As REG_EMPRESARowChangeEventHandler
        
    End Class
    
End Class
