<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_AuxDoctoSolicitudMultiple"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Private tableSOLMULTIPLECONTENEDOR As SOLMULTIPLECONTENEDORDataTable
    
    Private tableSOLMULTIPLEVEHICULO As SOLMULTIPLEVEHICULODataTable
    
    Private tableSOLMULTIPLECARGA As SOLMULTIPLECARGADataTable
    
    Private tableSOLMULTIPLEALMACEN As SOLMULTIPLEALMACENDataTable
    
    Private tableSOLMULTIPLERECTIFICA As SOLMULTIPLERECTIFICADataTable
    
    Private tableIMPEXPEMISORRECEPTOR As IMPEXPEMISORRECEPTORDataTable
    
    Private tableDESCMERCANCIA As DESCMERCANCIADataTable
    
    Private tableSOLMULTIPLEVEHICULO_DUP As SOLMULTIPLEVEHICULO_DUPDataTable
    
    Private tableSOLMULTIPLE_FRECUENTE As SOLMULTIPLE_FRECUENTEDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SOLMULTIPLECONTENEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLECONTENEDORDataTable(ds.Tables("SOLMULTIPLECONTENEDOR")))
            End If
            If (Not (ds.Tables("SOLMULTIPLEVEHICULO")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEVEHICULODataTable(ds.Tables("SOLMULTIPLEVEHICULO")))
            End If
            If (Not (ds.Tables("SOLMULTIPLECARGA")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLECARGADataTable(ds.Tables("SOLMULTIPLECARGA")))
            End If
            If (Not (ds.Tables("SOLMULTIPLEALMACEN")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEALMACENDataTable(ds.Tables("SOLMULTIPLEALMACEN")))
            End If
            If (Not (ds.Tables("SOLMULTIPLERECTIFICA")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLERECTIFICADataTable(ds.Tables("SOLMULTIPLERECTIFICA")))
            End If
            If (Not (ds.Tables("IMPEXPEMISORRECEPTOR")) Is Nothing) Then
                MyBase.Tables.Add(New IMPEXPEMISORRECEPTORDataTable(ds.Tables("IMPEXPEMISORRECEPTOR")))
            End If
            If (Not (ds.Tables("DESCMERCANCIA")) Is Nothing) Then
                MyBase.Tables.Add(New DESCMERCANCIADataTable(ds.Tables("DESCMERCANCIA")))
            End If
            If (Not (ds.Tables("SOLMULTIPLEVEHICULO_DUP")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEVEHICULO_DUPDataTable(ds.Tables("SOLMULTIPLEVEHICULO_DUP")))
            End If
            If (Not (ds.Tables("SOLMULTIPLE_FRECUENTE")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLE_FRECUENTEDataTable(ds.Tables("SOLMULTIPLE_FRECUENTE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLECONTENEDOR() As SOLMULTIPLECONTENEDORDataTable
        Get
            Return Me.tableSOLMULTIPLECONTENEDOR
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLEVEHICULO() As SOLMULTIPLEVEHICULODataTable
        Get
            Return Me.tableSOLMULTIPLEVEHICULO
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLECARGA() As SOLMULTIPLECARGADataTable
        Get
            Return Me.tableSOLMULTIPLECARGA
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLEALMACEN() As SOLMULTIPLEALMACENDataTable
        Get
            Return Me.tableSOLMULTIPLEALMACEN
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLERECTIFICA() As SOLMULTIPLERECTIFICADataTable
        Get
            Return Me.tableSOLMULTIPLERECTIFICA
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IMPEXPEMISORRECEPTOR() As IMPEXPEMISORRECEPTORDataTable
        Get
            Return Me.tableIMPEXPEMISORRECEPTOR
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DESCMERCANCIA() As DESCMERCANCIADataTable
        Get
            Return Me.tableDESCMERCANCIA
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLEVEHICULO_DUP() As SOLMULTIPLEVEHICULO_DUPDataTable
        Get
            Return Me.tableSOLMULTIPLEVEHICULO_DUP
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLE_FRECUENTE() As SOLMULTIPLE_FRECUENTEDataTable
        Get
            Return Me.tableSOLMULTIPLE_FRECUENTE
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_AuxDoctoSolicitudMultiple = CType(MyBase.Clone,DS_AuxDoctoSolicitudMultiple)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SOLMULTIPLECONTENEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLECONTENEDORDataTable(ds.Tables("SOLMULTIPLECONTENEDOR")))
            End If
            If (Not (ds.Tables("SOLMULTIPLEVEHICULO")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEVEHICULODataTable(ds.Tables("SOLMULTIPLEVEHICULO")))
            End If
            If (Not (ds.Tables("SOLMULTIPLECARGA")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLECARGADataTable(ds.Tables("SOLMULTIPLECARGA")))
            End If
            If (Not (ds.Tables("SOLMULTIPLEALMACEN")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEALMACENDataTable(ds.Tables("SOLMULTIPLEALMACEN")))
            End If
            If (Not (ds.Tables("SOLMULTIPLERECTIFICA")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLERECTIFICADataTable(ds.Tables("SOLMULTIPLERECTIFICA")))
            End If
            If (Not (ds.Tables("IMPEXPEMISORRECEPTOR")) Is Nothing) Then
                MyBase.Tables.Add(New IMPEXPEMISORRECEPTORDataTable(ds.Tables("IMPEXPEMISORRECEPTOR")))
            End If
            If (Not (ds.Tables("DESCMERCANCIA")) Is Nothing) Then
                MyBase.Tables.Add(New DESCMERCANCIADataTable(ds.Tables("DESCMERCANCIA")))
            End If
            If (Not (ds.Tables("SOLMULTIPLEVEHICULO_DUP")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEVEHICULO_DUPDataTable(ds.Tables("SOLMULTIPLEVEHICULO_DUP")))
            End If
            If (Not (ds.Tables("SOLMULTIPLE_FRECUENTE")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLE_FRECUENTEDataTable(ds.Tables("SOLMULTIPLE_FRECUENTE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSOLMULTIPLECONTENEDOR = CType(MyBase.Tables("SOLMULTIPLECONTENEDOR"),SOLMULTIPLECONTENEDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLECONTENEDOR) Is Nothing) Then
                Me.tableSOLMULTIPLECONTENEDOR.InitVars
            End If
        End If
        Me.tableSOLMULTIPLEVEHICULO = CType(MyBase.Tables("SOLMULTIPLEVEHICULO"),SOLMULTIPLEVEHICULODataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLEVEHICULO) Is Nothing) Then
                Me.tableSOLMULTIPLEVEHICULO.InitVars
            End If
        End If
        Me.tableSOLMULTIPLECARGA = CType(MyBase.Tables("SOLMULTIPLECARGA"),SOLMULTIPLECARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLECARGA) Is Nothing) Then
                Me.tableSOLMULTIPLECARGA.InitVars
            End If
        End If
        Me.tableSOLMULTIPLEALMACEN = CType(MyBase.Tables("SOLMULTIPLEALMACEN"),SOLMULTIPLEALMACENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLEALMACEN) Is Nothing) Then
                Me.tableSOLMULTIPLEALMACEN.InitVars
            End If
        End If
        Me.tableSOLMULTIPLERECTIFICA = CType(MyBase.Tables("SOLMULTIPLERECTIFICA"),SOLMULTIPLERECTIFICADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLERECTIFICA) Is Nothing) Then
                Me.tableSOLMULTIPLERECTIFICA.InitVars
            End If
        End If
        Me.tableIMPEXPEMISORRECEPTOR = CType(MyBase.Tables("IMPEXPEMISORRECEPTOR"),IMPEXPEMISORRECEPTORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIMPEXPEMISORRECEPTOR) Is Nothing) Then
                Me.tableIMPEXPEMISORRECEPTOR.InitVars
            End If
        End If
        Me.tableDESCMERCANCIA = CType(MyBase.Tables("DESCMERCANCIA"),DESCMERCANCIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDESCMERCANCIA) Is Nothing) Then
                Me.tableDESCMERCANCIA.InitVars
            End If
        End If
        Me.tableSOLMULTIPLEVEHICULO_DUP = CType(MyBase.Tables("SOLMULTIPLEVEHICULO_DUP"),SOLMULTIPLEVEHICULO_DUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLEVEHICULO_DUP) Is Nothing) Then
                Me.tableSOLMULTIPLEVEHICULO_DUP.InitVars
            End If
        End If
        Me.tableSOLMULTIPLE_FRECUENTE = CType(MyBase.Tables("SOLMULTIPLE_FRECUENTE"),SOLMULTIPLE_FRECUENTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLE_FRECUENTE) Is Nothing) Then
                Me.tableSOLMULTIPLE_FRECUENTE.InitVars
            End If
        End If
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DS_AuxDoctoSolicitudMultiple"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_AuxDoctoSolicitudMultiple.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSOLMULTIPLECONTENEDOR = New SOLMULTIPLECONTENEDORDataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLECONTENEDOR)
        Me.tableSOLMULTIPLEVEHICULO = New SOLMULTIPLEVEHICULODataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLEVEHICULO)
        Me.tableSOLMULTIPLECARGA = New SOLMULTIPLECARGADataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLECARGA)
        Me.tableSOLMULTIPLEALMACEN = New SOLMULTIPLEALMACENDataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLEALMACEN)
        Me.tableSOLMULTIPLERECTIFICA = New SOLMULTIPLERECTIFICADataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLERECTIFICA)
        Me.tableIMPEXPEMISORRECEPTOR = New IMPEXPEMISORRECEPTORDataTable()
        MyBase.Tables.Add(Me.tableIMPEXPEMISORRECEPTOR)
        Me.tableDESCMERCANCIA = New DESCMERCANCIADataTable()
        MyBase.Tables.Add(Me.tableDESCMERCANCIA)
        Me.tableSOLMULTIPLEVEHICULO_DUP = New SOLMULTIPLEVEHICULO_DUPDataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLEVEHICULO_DUP)
        Me.tableSOLMULTIPLE_FRECUENTE = New SOLMULTIPLE_FRECUENTEDataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLE_FRECUENTE)
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLMULTIPLECONTENEDOR() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLMULTIPLEVEHICULO() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLMULTIPLECARGA() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLMULTIPLEALMACEN() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLMULTIPLERECTIFICA() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeIMPEXPEMISORRECEPTOR() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDESCMERCANCIA() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLMULTIPLEVEHICULO_DUP() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLMULTIPLE_FRECUENTE() As Boolean
        Return false
    End Function
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_AuxDoctoSolicitudMultiple = New DS_AuxDoctoSolicitudMultiple()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SOLMULTIPLECONTENEDORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNidPadre As Global.System.Data.DataColumn
        
        Private columnPtda As Global.System.Data.DataColumn
        
        Private columnNum_Cont As Global.System.Data.DataColumn
        
        Private columnTrafico As Global.System.Data.DataColumn
        
        Private columnSello As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnCapacidad As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnTipoM3 As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLMULTIPLECONTENEDOR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NidPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNidPadre
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PtdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtda
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Num_ContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Cont
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrafico
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSello
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapacidad
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TipoM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoM3
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLECONTENEDORRow
            Get
                Return CType(Me.Rows(index),SOLMULTIPLECONTENEDORRow)
            End Get
        End Property
        
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event SOLMULTIPLECONTENEDORRowChanging As SOLMULTIPLECONTENEDORRowChangeEventHandler
        
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event SOLMULTIPLECONTENEDORRowChanged As SOLMULTIPLECONTENEDORRowChangeEventHandler
        
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event SOLMULTIPLECONTENEDORRowDeleting As SOLMULTIPLECONTENEDORRowChangeEventHandler
        
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Event SOLMULTIPLECONTENEDORRowDeleted As SOLMULTIPLECONTENEDORRowChangeEventHandler
        
    End Class
    
End Class
