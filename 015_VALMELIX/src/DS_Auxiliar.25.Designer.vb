Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLUSUARIOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SOLUSUARIOSRowDeleted As SOLUSUARIOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLUSUARIOSRow(ByVal row As SOLUSUARIOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLUSUARIOSRow( _
                    ByVal nidempresa As String,  _
                    ByVal nidusuario As String,  _
                    ByVal nombre As String,  _
                    ByVal apellidoPat As String,  _
                    ByVal apellidoMat As String,  _
                    ByVal usuario As String,  _
                    ByVal password As String,  _
                    ByVal email As String,  _
                    ByVal cargo As String,  _
                    ByVal telefono As String,  _
                    ByVal autorizado As String,  _
                    ByVal nidcertificado As String) As SOLUSUARIOSRow
            Dim rowSOLUSUARIOSRow As SOLUSUARIOSRow = CType(Me.NewRow,SOLUSUARIOSRow)
            Dim columnValuesArray() As Object = New Object() {nidempresa, nidusuario, nombre, apellidoPat, apellidoMat, usuario, password, email, cargo, telefono, autorizado, nidcertificado}
            rowSOLUSUARIOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLUSUARIOSRow)
            Return rowSOLUSUARIOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLUSUARIOSDataTable = CType(MyBase.Clone,SOLUSUARIOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLUSUARIOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnidempresa = MyBase.Columns("nidempresa")
            Me.columnnidusuario = MyBase.Columns("nidusuario")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnapellidoPat = MyBase.Columns("apellidoPat")
            Me.columnapellidoMat = MyBase.Columns("apellidoMat")
            Me.columnusuario = MyBase.Columns("usuario")
            Me.columnpassword = MyBase.Columns("password")
            Me.columnemail = MyBase.Columns("email")
            Me.columncargo = MyBase.Columns("cargo")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columnautorizado = MyBase.Columns("autorizado")
            Me.columnnidcertificado = MyBase.Columns("nidcertificado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnidempresa = New Global.System.Data.DataColumn("nidempresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnidempresa)
            Me.columnnidusuario = New Global.System.Data.DataColumn("nidusuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnidusuario)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columnapellidoPat = New Global.System.Data.DataColumn("apellidoPat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapellidoPat)
            Me.columnapellidoMat = New Global.System.Data.DataColumn("apellidoMat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapellidoMat)
            Me.columnusuario = New Global.System.Data.DataColumn("usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columncargo = New Global.System.Data.DataColumn("cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncargo)
            Me.columntelefono = New Global.System.Data.DataColumn("telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefono)
            Me.columnautorizado = New Global.System.Data.DataColumn("autorizado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautorizado)
            Me.columnnidcertificado = New Global.System.Data.DataColumn("nidcertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnidcertificado)
            Me.columnnidempresa.AllowDBNull = false
            Me.columnnidusuario.AllowDBNull = false
            Me.columnnombre.Caption = "Nombre de Usuario"
            Me.columnapellidoPat.Caption = "Apellido Paterno"
            Me.columnapellidoMat.Caption = "Apellido Materno"
            Me.columnusuario.AllowDBNull = false
            Me.columnusuario.Caption = "ID usuario"
            Me.columnpassword.Caption = "Contraseña"
            Me.columncargo.Caption = "Cargo"
            Me.columntelefono.Caption = "Telefono"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLUSUARIOSRow() As SOLUSUARIOSRow
            Return CType(Me.NewRow,SOLUSUARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLUSUARIOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLUSUARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOLUSUARIOSRowChangedEvent) Is Nothing) Then
                RaiseEvent SOLUSUARIOSRowChanged(Me, New SOLUSUARIOSRowChangeEvent(CType(e.Row,SOLUSUARIOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOLUSUARIOSRowChangingEvent) Is Nothing) Then
                RaiseEvent SOLUSUARIOSRowChanging(Me, New SOLUSUARIOSRowChangeEvent(CType(e.Row,SOLUSUARIOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOLUSUARIOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent SOLUSUARIOSRowDeleted(Me, New SOLUSUARIOSRowChangeEvent(CType(e.Row,SOLUSUARIOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOLUSUARIOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent SOLUSUARIOSRowDeleting(Me, New SOLUSUARIOSRowChangeEvent(CType(e.Row,SOLUSUARIOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLUSUARIOSRow(ByVal row As SOLUSUARIOSRow)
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
            attribute2.FixedValue = "SOLUSUARIOSDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CONTENEDORESCENTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDAREA As Global.System.Data.DataColumn
        
        Private columnNIDPRODUCTO As Global.System.Data.DataColumn
        
        Private columnNIDPUERTO As Global.System.Data.DataColumn
        
        Private columnPESO As Global.System.Data.DataColumn
        
        Private columnCAPACIDAD As Global.System.Data.DataColumn
        
        Private columnGANCHOS As Global.System.Data.DataColumn
        
        Private columnESTADO As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnNAREA As Global.System.Data.DataColumn
        
        Private columnNPRODUCTO As Global.System.Data.DataColumn
        
        Private columnNPUERTO As Global.System.Data.DataColumn
        
        Private columnIMO As Global.System.Data.DataColumn
        
        Private columnNIDCONTENEDOR As Global.System.Data.DataColumn
        
        Private columnNIDEMPRESA As Global.System.Data.DataColumn
        
        Private columnNEMPRESA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CONTENEDORESCENT"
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
        Public ReadOnly Property NIDAREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDAREA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDPRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDPUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPACIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPACIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GANCHOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGANCHOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAREA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDCONTENEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDCONTENEDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDEMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDEMPRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NEMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEMPRESA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONTENEDORESCENTRow
            Get
                Return CType(Me.Rows(index),CONTENEDORESCENTRow)
            End Get
        End Property
        
        Public Event CONTENEDORESCENTRowChanging As CONTENEDORESCENTRowChangeEventHandler
        
        Public Event CONTENEDORESCENTRowChanged As CONTENEDORESCENTRowChangeEventHandler
        
        Public Event CONTENEDORESCENTRowDeleting As CONTENEDORESCENTRowChangeEventHandler
        
        Public Event CONTENEDORESCENTRowDeleted As CONTENEDORESCENTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCONTENEDORESCENTRow(ByVal row As CONTENEDORESCENTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCONTENEDORESCENTRow( _
                    ByVal NIDAREA As String,  _
                    ByVal NIDPRODUCTO As String,  _
                    ByVal NIDPUERTO As String,  _
                    ByVal PESO As String,  _
                    ByVal CAPACIDAD As String,  _
                    ByVal GANCHOS As String,  _
                    ByVal ESTADO As String,  _
                    ByVal CANTIDAD As String,  _
                    ByVal NAREA As String,  _
                    ByVal NPRODUCTO As String,  _
                    ByVal NPUERTO As String,  _
                    ByVal IMO As String,  _
                    ByVal NIDCONTENEDOR As Integer,  _
                    ByVal NIDEMPRESA As Decimal,  _
                    ByVal NEMPRESA As String) As CONTENEDORESCENTRow
            Dim rowCONTENEDORESCENTRow As CONTENEDORESCENTRow = CType(Me.NewRow,CONTENEDORESCENTRow)
            Dim columnValuesArray() As Object = New Object() {NIDAREA, NIDPRODUCTO, NIDPUERTO, PESO, CAPACIDAD, GANCHOS, ESTADO, CANTIDAD, NAREA, NPRODUCTO, NPUERTO, IMO, NIDCONTENEDOR, NIDEMPRESA, NEMPRESA}
            rowCONTENEDORESCENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCONTENEDORESCENTRow)
            Return rowCONTENEDORESCENTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CONTENEDORESCENTDataTable = CType(MyBase.Clone,CONTENEDORESCENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CONTENEDORESCENTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDAREA = MyBase.Columns("NIDAREA")
            Me.columnNIDPRODUCTO = MyBase.Columns("NIDPRODUCTO")
            Me.columnNIDPUERTO = MyBase.Columns("NIDPUERTO")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnCAPACIDAD = MyBase.Columns("CAPACIDAD")
            Me.columnGANCHOS = MyBase.Columns("GANCHOS")
            Me.columnESTADO = MyBase.Columns("ESTADO")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnNAREA = MyBase.Columns("NAREA")
            Me.columnNPRODUCTO = MyBase.Columns("NPRODUCTO")
            Me.columnNPUERTO = MyBase.Columns("NPUERTO")
            Me.columnIMO = MyBase.Columns("IMO")
            Me.columnNIDCONTENEDOR = MyBase.Columns("NIDCONTENEDOR")
            Me.columnNIDEMPRESA = MyBase.Columns("NIDEMPRESA")
            Me.columnNEMPRESA = MyBase.Columns("NEMPRESA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDAREA = New Global.System.Data.DataColumn("NIDAREA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDAREA)
            Me.columnNIDPRODUCTO = New Global.System.Data.DataColumn("NIDPRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDPRODUCTO)
            Me.columnNIDPUERTO = New Global.System.Data.DataColumn("NIDPUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDPUERTO)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnCAPACIDAD = New Global.System.Data.DataColumn("CAPACIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPACIDAD)
            Me.columnGANCHOS = New Global.System.Data.DataColumn("GANCHOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGANCHOS)
            Me.columnESTADO = New Global.System.Data.DataColumn("ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADO)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnNAREA = New Global.System.Data.DataColumn("NAREA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAREA)
            Me.columnNPRODUCTO = New Global.System.Data.DataColumn("NPRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPRODUCTO)
            Me.columnNPUERTO = New Global.System.Data.DataColumn("NPUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPUERTO)
            Me.columnIMO = New Global.System.Data.DataColumn("IMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMO)
            Me.columnNIDCONTENEDOR = New Global.System.Data.DataColumn("NIDCONTENEDOR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDCONTENEDOR)
            Me.columnNIDEMPRESA = New Global.System.Data.DataColumn("NIDEMPRESA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDEMPRESA)
            Me.columnNEMPRESA = New Global.System.Data.DataColumn("NEMPRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEMPRESA)
            Me.columnPESO.Caption = "Peso"
            Me.columnCAPACIDAD.Caption = "Capacidad"
            Me.columnGANCHOS.Caption = "Ganchos"
            Me.columnESTADO.Caption = "Estado"
            Me.columnCANTIDAD.Caption = "Cantidad"
            Me.columnNAREA.Caption = "Area"
            Me.columnNPRODUCTO.Caption = "Producto"
            Me.columnNPUERTO.Caption = "Puerto"
            Me.columnNEMPRESA.Caption = "Recinto"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCONTENEDORESCENTRow() As CONTENEDORESCENTRow
            Return CType(Me.NewRow,CONTENEDORESCENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONTENEDORESCENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONTENEDORESCENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CONTENEDORESCENTRowChangedEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESCENTRowChanged(Me, New CONTENEDORESCENTRowChangeEvent(CType(e.Row,CONTENEDORESCENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CONTENEDORESCENTRowChangingEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESCENTRowChanging(Me, New CONTENEDORESCENTRowChangeEvent(CType(e.Row,CONTENEDORESCENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CONTENEDORESCENTRowDeletedEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESCENTRowDeleted(Me, New CONTENEDORESCENTRowChangeEvent(CType(e.Row,CONTENEDORESCENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CONTENEDORESCENTRowDeletingEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESCENTRowDeleting(Me, New CONTENEDORESCENTRowChangeEvent(CType(e.Row,CONTENEDORESCENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCONTENEDORESCENTRow(ByVal row As CONTENEDORESCENTRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
