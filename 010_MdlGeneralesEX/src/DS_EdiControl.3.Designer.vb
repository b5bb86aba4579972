' The typed DataSet of the document lists: the documents the catalog picker and the advanced query show
' (EJBDocumentos) and the incidents of a document (DOCUMENTO_INCIDENCIAS).
Option Strict Off
Option Explicit On

Partial Public Class DS_EdiControl
    Inherits Global.System.Data.DataSet
        
    Private tableEJBDocumentos As EJBDocumentosDataTable
        
    Private tableDOCUMENTO_INCIDENCIAS As DOCUMENTO_INCIDENCIASDataTable
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property EJBDocumentos() As EJBDocumentosDataTable
        Get
            Return Me.tableEJBDocumentos
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property DOCUMENTO_INCIDENCIAS() As DOCUMENTO_INCIDENCIASDataTable
        Get
            Return Me.tableDOCUMENTO_INCIDENCIAS
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_EdiControl = CType(MyBase.Clone,DS_EdiControl)
        cln.InitVars
        Return cln
    End Function
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEJBDocumentos = CType(MyBase.Tables("EJBDocumentos"),EJBDocumentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEJBDocumentos) Is Nothing) Then
                Me.tableEJBDocumentos.InitVars
            End If
        End If
        Me.tableDOCUMENTO_INCIDENCIAS = CType(MyBase.Tables("DOCUMENTO_INCIDENCIAS"),DOCUMENTO_INCIDENCIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_INCIDENCIAS) Is Nothing) Then
                Me.tableDOCUMENTO_INCIDENCIAS.InitVars
            End If
        End If
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_EdiControl"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_EdiControl.xsd"
        Me.EnforceConstraints = true
        Me.tableEJBDocumentos = New EJBDocumentosDataTable()
        MyBase.Tables.Add(Me.tableEJBDocumentos)
        Me.tableDOCUMENTO_INCIDENCIAS = New DOCUMENTO_INCIDENCIASDataTable()
        MyBase.Tables.Add(Me.tableDOCUMENTO_INCIDENCIAS)
    End Sub
        
    Public Delegate Sub EJBDocumentosRowChangeEventHandler(ByVal sender As Object, ByVal e As EJBDocumentosRowChangeEvent)
        
    Public Delegate Sub DOCUMENTO_INCIDENCIASRowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_INCIDENCIASRowChangeEvent)
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EJBDocumentosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSecuencia As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnNOMBRE_BUQUE As Global.System.Data.DataColumn
        
        Private columnETA As Global.System.Data.DataColumn
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnFOLIO_ENTRADA As Global.System.Data.DataColumn
        
        Private columnASUNTO As Global.System.Data.DataColumn
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnFECHA_CREACION As Global.System.Data.DataColumn
        
        Private columnNID As Global.System.Data.DataColumn
        
        Private columnNID_EMPRESA As Global.System.Data.DataColumn
        
        Private columnNID_USUARIO As Global.System.Data.DataColumn
        
        Private columnTIPODOCUMENTO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_TIPO_DOCUMENTO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_EMPRESA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_USUARIO As Global.System.Data.DataColumn
        
        Private columnUSUARIO As Global.System.Data.DataColumn
        
        Private columnPASSWORD As Global.System.Data.DataColumn
        
        Private columnNID_ESTADO_PROCESO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_ESTADO_DOC As Global.System.Data.DataColumn
        
        Private columnNID_EMPRESA_FLUJO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_EMPRESA_ESTADO As Global.System.Data.DataColumn
        
        Private columnNID_AUTOASIGNADO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_AUTOASIGNADO As Global.System.Data.DataColumn
        
        Private columnNID_ROLFLUJO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_ROLFLUJO As Global.System.Data.DataColumn
        
        Private columnNID_ESPECIFICO As Global.System.Data.DataColumn
        
        Private columnADUANATIPOMOVIMIENTO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EJBDocumentos"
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
        Public ReadOnly Property SecuenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecuencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FOLIO_ENTRADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_ENTRADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASUNTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASUNTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHA_CREACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_CREACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NID_EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID_EMPRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NID_USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID_USUARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPODOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPODOCUMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_TIPO_DOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_TIPO_DOCUMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_EMPRESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_USUARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSUARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSWORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NID_ESTADO_PROCESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID_ESTADO_PROCESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_ESTADO_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_ESTADO_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NID_EMPRESA_FLUJOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID_EMPRESA_FLUJO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_EMPRESA_ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_EMPRESA_ESTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NID_AUTOASIGNADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID_AUTOASIGNADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_AUTOASIGNADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_AUTOASIGNADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NID_ROLFLUJOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID_ROLFLUJO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_ROLFLUJOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_ROLFLUJO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NID_ESPECIFICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNID_ESPECIFICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADUANATIPOMOVIMIENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADUANATIPOMOVIMIENTO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EJBDocumentosRow
            Get
                Return CType(Me.Rows(index),EJBDocumentosRow)
            End Get
        End Property
        
        Public Event EJBDocumentosRowChanging As EJBDocumentosRowChangeEventHandler
        
        Public Event EJBDocumentosRowChanged As EJBDocumentosRowChangeEventHandler
        
        Public Event EJBDocumentosRowDeleting As EJBDocumentosRowChangeEventHandler
        
        Public Event EJBDocumentosRowDeleted As EJBDocumentosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEJBDocumentosRow(ByVal row As EJBDocumentosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEJBDocumentosRow(ByVal Secuencia As String, ByVal Buque As String, ByVal NOMBRE_BUQUE As String, ByVal ETA As String, ByVal VID As String, ByVal FOLIO_ENTRADA As String, ByVal ASUNTO As String, ByVal CODIGO As String, ByVal DESCRIPCION As String, ByVal FECHA_CREACION As String, ByVal NID As String, ByVal NID_EMPRESA As String, ByVal NID_USUARIO As String, ByVal TIPODOCUMENTO As String, ByVal NOMBRE_TIPO_DOCUMENTO As String, ByVal NOMBRE_EMPRESA As String, ByVal NOMBRE_USUARIO As String, ByVal USUARIO As String, ByVal PASSWORD As String, ByVal NID_ESTADO_PROCESO As String, ByVal NOMBRE_ESTADO_DOC As String, ByVal NID_EMPRESA_FLUJO As String, ByVal NOMBRE_EMPRESA_ESTADO As String, ByVal NID_AUTOASIGNADO As String, ByVal NOMBRE_AUTOASIGNADO As String, ByVal NID_ROLFLUJO As String, ByVal NOMBRE_ROLFLUJO As String, ByVal NID_ESPECIFICO As String, ByVal ADUANATIPOMOVIMIENTO As String) As EJBDocumentosRow
            Dim rowEJBDocumentosRow As EJBDocumentosRow = CType(Me.NewRow,EJBDocumentosRow)
            Dim columnValuesArray() As Object = New Object() {Secuencia, Buque, NOMBRE_BUQUE, ETA, VID, FOLIO_ENTRADA, ASUNTO, CODIGO, DESCRIPCION, FECHA_CREACION, NID, NID_EMPRESA, NID_USUARIO, TIPODOCUMENTO, NOMBRE_TIPO_DOCUMENTO, NOMBRE_EMPRESA, NOMBRE_USUARIO, USUARIO, PASSWORD, NID_ESTADO_PROCESO, NOMBRE_ESTADO_DOC, NID_EMPRESA_FLUJO, NOMBRE_EMPRESA_ESTADO, NID_AUTOASIGNADO, NOMBRE_AUTOASIGNADO, NID_ROLFLUJO, NOMBRE_ROLFLUJO, NID_ESPECIFICO, ADUANATIPOMOVIMIENTO}
            rowEJBDocumentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEJBDocumentosRow)
            Return rowEJBDocumentosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EJBDocumentosDataTable = CType(MyBase.Clone,EJBDocumentosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EJBDocumentosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSecuencia = MyBase.Columns("Secuencia")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnNOMBRE_BUQUE = MyBase.Columns("NOMBRE_BUQUE")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnVID = MyBase.Columns("VID")
            Me.columnFOLIO_ENTRADA = MyBase.Columns("FOLIO_ENTRADA")
            Me.columnASUNTO = MyBase.Columns("ASUNTO")
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnFECHA_CREACION = MyBase.Columns("FECHA_CREACION")
            Me.columnNID = MyBase.Columns("NID")
            Me.columnNID_EMPRESA = MyBase.Columns("NID_EMPRESA")
            Me.columnNID_USUARIO = MyBase.Columns("NID_USUARIO")
            Me.columnTIPODOCUMENTO = MyBase.Columns("TIPODOCUMENTO")
            Me.columnNOMBRE_TIPO_DOCUMENTO = MyBase.Columns("NOMBRE_TIPO_DOCUMENTO")
            Me.columnNOMBRE_EMPRESA = MyBase.Columns("NOMBRE_EMPRESA")
            Me.columnNOMBRE_USUARIO = MyBase.Columns("NOMBRE_USUARIO")
            Me.columnUSUARIO = MyBase.Columns("USUARIO")
            Me.columnPASSWORD = MyBase.Columns("PASSWORD")
            Me.columnNID_ESTADO_PROCESO = MyBase.Columns("NID_ESTADO_PROCESO")
            Me.columnNOMBRE_ESTADO_DOC = MyBase.Columns("NOMBRE_ESTADO_DOC")
            Me.columnNID_EMPRESA_FLUJO = MyBase.Columns("NID_EMPRESA_FLUJO")
            Me.columnNOMBRE_EMPRESA_ESTADO = MyBase.Columns("NOMBRE_EMPRESA_ESTADO")
            Me.columnNID_AUTOASIGNADO = MyBase.Columns("NID_AUTOASIGNADO")
            Me.columnNOMBRE_AUTOASIGNADO = MyBase.Columns("NOMBRE_AUTOASIGNADO")
            Me.columnNID_ROLFLUJO = MyBase.Columns("NID_ROLFLUJO")
            Me.columnNOMBRE_ROLFLUJO = MyBase.Columns("NOMBRE_ROLFLUJO")
            Me.columnNID_ESPECIFICO = MyBase.Columns("NID_ESPECIFICO")
            Me.columnADUANATIPOMOVIMIENTO = MyBase.Columns("ADUANATIPOMOVIMIENTO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSecuencia = New Global.System.Data.DataColumn("Secuencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecuencia)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnNOMBRE_BUQUE = New Global.System.Data.DataColumn("NOMBRE_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_BUQUE)
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnFOLIO_ENTRADA = New Global.System.Data.DataColumn("FOLIO_ENTRADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_ENTRADA)
            Me.columnASUNTO = New Global.System.Data.DataColumn("ASUNTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASUNTO)
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnFECHA_CREACION = New Global.System.Data.DataColumn("FECHA_CREACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_CREACION)
            Me.columnNID = New Global.System.Data.DataColumn("NID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID)
            Me.columnNID_EMPRESA = New Global.System.Data.DataColumn("NID_EMPRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID_EMPRESA)
            Me.columnNID_USUARIO = New Global.System.Data.DataColumn("NID_USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID_USUARIO)
            Me.columnTIPODOCUMENTO = New Global.System.Data.DataColumn("TIPODOCUMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPODOCUMENTO)
            Me.columnNOMBRE_TIPO_DOCUMENTO = New Global.System.Data.DataColumn("NOMBRE_TIPO_DOCUMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_TIPO_DOCUMENTO)
            Me.columnNOMBRE_EMPRESA = New Global.System.Data.DataColumn("NOMBRE_EMPRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_EMPRESA)
            Me.columnNOMBRE_USUARIO = New Global.System.Data.DataColumn("NOMBRE_USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_USUARIO)
            Me.columnUSUARIO = New Global.System.Data.DataColumn("USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSUARIO)
            Me.columnPASSWORD = New Global.System.Data.DataColumn("PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSWORD)
            Me.columnNID_ESTADO_PROCESO = New Global.System.Data.DataColumn("NID_ESTADO_PROCESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID_ESTADO_PROCESO)
            Me.columnNOMBRE_ESTADO_DOC = New Global.System.Data.DataColumn("NOMBRE_ESTADO_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_ESTADO_DOC)
            Me.columnNID_EMPRESA_FLUJO = New Global.System.Data.DataColumn("NID_EMPRESA_FLUJO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID_EMPRESA_FLUJO)
            Me.columnNOMBRE_EMPRESA_ESTADO = New Global.System.Data.DataColumn("NOMBRE_EMPRESA_ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_EMPRESA_ESTADO)
            Me.columnNID_AUTOASIGNADO = New Global.System.Data.DataColumn("NID_AUTOASIGNADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID_AUTOASIGNADO)
            Me.columnNOMBRE_AUTOASIGNADO = New Global.System.Data.DataColumn("NOMBRE_AUTOASIGNADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_AUTOASIGNADO)
            Me.columnNID_ROLFLUJO = New Global.System.Data.DataColumn("NID_ROLFLUJO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID_ROLFLUJO)
            Me.columnNOMBRE_ROLFLUJO = New Global.System.Data.DataColumn("NOMBRE_ROLFLUJO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_ROLFLUJO)
            Me.columnNID_ESPECIFICO = New Global.System.Data.DataColumn("NID_ESPECIFICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID_ESPECIFICO)
            Me.columnADUANATIPOMOVIMIENTO = New Global.System.Data.DataColumn("ADUANATIPOMOVIMIENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADUANATIPOMOVIMIENTO)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEJBDocumentosRow() As EJBDocumentosRow
            Return CType(Me.NewRow,EJBDocumentosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EJBDocumentosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EJBDocumentosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EJBDocumentosRowChangedEvent) Is Nothing) Then
                RaiseEvent EJBDocumentosRowChanged(Me, New EJBDocumentosRowChangeEvent(CType(e.Row,EJBDocumentosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EJBDocumentosRowChangingEvent) Is Nothing) Then
                RaiseEvent EJBDocumentosRowChanging(Me, New EJBDocumentosRowChangeEvent(CType(e.Row,EJBDocumentosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EJBDocumentosRowDeletedEvent) Is Nothing) Then
                RaiseEvent EJBDocumentosRowDeleted(Me, New EJBDocumentosRowChangeEvent(CType(e.Row,EJBDocumentosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EJBDocumentosRowDeletingEvent) Is Nothing) Then
                RaiseEvent EJBDocumentosRowDeleting(Me, New EJBDocumentosRowChangeEvent(CType(e.Row,EJBDocumentosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEJBDocumentosRow(ByVal row As EJBDocumentosRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EJBDocumentosRow
        Inherits Global.System.Data.DataRow
        
        Private tableEJBDocumentos As EJBDocumentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEJBDocumentos = CType(Me.Table,EJBDocumentosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Secuencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.SecuenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Secuencia' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.SecuenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Buque' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_BUQUE' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.ETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ETA' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VID' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO_ENTRADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.FOLIO_ENTRADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO_ENTRADA' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.FOLIO_ENTRADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASUNTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.ASUNTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASUNTO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.ASUNTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPCION' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA_CREACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.FECHA_CREACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHA_CREACION' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.FECHA_CREACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID_EMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NID_EMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID_EMPRESA' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NID_EMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID_USUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NID_USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID_USUARIO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NID_USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPODOCUMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.TIPODOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPODOCUMENTO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.TIPODOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_TIPO_DOCUMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_TIPO_DOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_TIPO_DOCUMENTO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_TIPO_DOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_EMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_EMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_EMPRESA' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_EMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_USUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_USUARIO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USUARIO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PASSWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.PASSWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PASSWORD' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.PASSWORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID_ESTADO_PROCESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NID_ESTADO_PROCESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID_ESTADO_PROCESO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NID_ESTADO_PROCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_ESTADO_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_ESTADO_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_ESTADO_DOC' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_ESTADO_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID_EMPRESA_FLUJO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NID_EMPRESA_FLUJOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID_EMPRESA_FLUJO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NID_EMPRESA_FLUJOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_EMPRESA_ESTADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_EMPRESA_ESTADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_EMPRESA_ESTADO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_EMPRESA_ESTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID_AUTOASIGNADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NID_AUTOASIGNADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID_AUTOASIGNADO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NID_AUTOASIGNADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_AUTOASIGNADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_AUTOASIGNADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_AUTOASIGNADO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_AUTOASIGNADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID_ROLFLUJO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NID_ROLFLUJOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID_ROLFLUJO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NID_ROLFLUJOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_ROLFLUJO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NOMBRE_ROLFLUJOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_ROLFLUJO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NOMBRE_ROLFLUJOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID_ESPECIFICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.NID_ESPECIFICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NID_ESPECIFICO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.NID_ESPECIFICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADUANATIPOMOVIMIENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJBDocumentos.ADUANATIPOMOVIMIENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADUANATIPOMOVIMIENTO' in table 'EJBDocumentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJBDocumentos.ADUANATIPOMOVIMIENTOColumn) = value
            End Set
        End Property
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EJBDocumentosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EJBDocumentosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EJBDocumentosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EJBDocumentosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DOCUMENTO_INCIDENCIASDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDINCIDENCIA As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnFECHAEMISION As Global.System.Data.DataColumn
        
        Private columnNIDDOCUMENTO As Global.System.Data.DataColumn
        
        Private columnNIDUSUARIO As Global.System.Data.DataColumn
        
        Private columnUSUARIO As Global.System.Data.DataColumn
        
        Private columnTIPOINCIDENCIA As Global.System.Data.DataColumn
        
        Private columnEMPRESA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DOCUMENTO_INCIDENCIAS"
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
        Public ReadOnly Property NIDINCIDENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDINCIDENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHAEMISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHAEMISION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDDOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDDOCUMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDUSUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDUSUARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSUARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOINCIDENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOINCIDENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPRESA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DOCUMENTO_INCIDENCIASRow
            Get
                Return CType(Me.Rows(index),DOCUMENTO_INCIDENCIASRow)
            End Get
        End Property
        
        Public Event DOCUMENTO_INCIDENCIASRowChanging As DOCUMENTO_INCIDENCIASRowChangeEventHandler
        
        Public Event DOCUMENTO_INCIDENCIASRowChanged As DOCUMENTO_INCIDENCIASRowChangeEventHandler
        
        Public Event DOCUMENTO_INCIDENCIASRowDeleting As DOCUMENTO_INCIDENCIASRowChangeEventHandler
        
        Public Event DOCUMENTO_INCIDENCIASRowDeleted As DOCUMENTO_INCIDENCIASRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDOCUMENTO_INCIDENCIASRow(ByVal row As DOCUMENTO_INCIDENCIASRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDOCUMENTO_INCIDENCIASRow(ByVal NIDINCIDENCIA As String, ByVal DESCRIPCION As String, ByVal FECHAEMISION As String, ByVal NIDDOCUMENTO As String, ByVal NIDUSUARIO As String, ByVal USUARIO As String, ByVal TIPOINCIDENCIA As String, ByVal EMPRESA As String) As DOCUMENTO_INCIDENCIASRow
            Dim rowDOCUMENTO_INCIDENCIASRow As DOCUMENTO_INCIDENCIASRow = CType(Me.NewRow,DOCUMENTO_INCIDENCIASRow)
            Dim columnValuesArray() As Object = New Object() {NIDINCIDENCIA, DESCRIPCION, FECHAEMISION, NIDDOCUMENTO, NIDUSUARIO, USUARIO, TIPOINCIDENCIA, EMPRESA}
            rowDOCUMENTO_INCIDENCIASRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDOCUMENTO_INCIDENCIASRow)
            Return rowDOCUMENTO_INCIDENCIASRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DOCUMENTO_INCIDENCIASDataTable = CType(MyBase.Clone,DOCUMENTO_INCIDENCIASDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DOCUMENTO_INCIDENCIASDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDINCIDENCIA = MyBase.Columns("NIDINCIDENCIA")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnFECHAEMISION = MyBase.Columns("FECHAEMISION")
            Me.columnNIDDOCUMENTO = MyBase.Columns("NIDDOCUMENTO")
            Me.columnNIDUSUARIO = MyBase.Columns("NIDUSUARIO")
            Me.columnUSUARIO = MyBase.Columns("USUARIO")
            Me.columnTIPOINCIDENCIA = MyBase.Columns("TIPOINCIDENCIA")
            Me.columnEMPRESA = MyBase.Columns("EMPRESA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDINCIDENCIA = New Global.System.Data.DataColumn("NIDINCIDENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDINCIDENCIA)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnFECHAEMISION = New Global.System.Data.DataColumn("FECHAEMISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHAEMISION)
            Me.columnNIDDOCUMENTO = New Global.System.Data.DataColumn("NIDDOCUMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDDOCUMENTO)
            Me.columnNIDUSUARIO = New Global.System.Data.DataColumn("NIDUSUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDUSUARIO)
            Me.columnUSUARIO = New Global.System.Data.DataColumn("USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSUARIO)
            Me.columnTIPOINCIDENCIA = New Global.System.Data.DataColumn("TIPOINCIDENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOINCIDENCIA)
            Me.columnEMPRESA = New Global.System.Data.DataColumn("EMPRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPRESA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDOCUMENTO_INCIDENCIASRow() As DOCUMENTO_INCIDENCIASRow
            Return CType(Me.NewRow,DOCUMENTO_INCIDENCIASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DOCUMENTO_INCIDENCIASRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DOCUMENTO_INCIDENCIASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DOCUMENTO_INCIDENCIASRowChangedEvent) Is Nothing) Then
                RaiseEvent DOCUMENTO_INCIDENCIASRowChanged(Me, New DOCUMENTO_INCIDENCIASRowChangeEvent(CType(e.Row,DOCUMENTO_INCIDENCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DOCUMENTO_INCIDENCIASRowChangingEvent) Is Nothing) Then
                RaiseEvent DOCUMENTO_INCIDENCIASRowChanging(Me, New DOCUMENTO_INCIDENCIASRowChangeEvent(CType(e.Row,DOCUMENTO_INCIDENCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DOCUMENTO_INCIDENCIASRowDeletedEvent) Is Nothing) Then
                RaiseEvent DOCUMENTO_INCIDENCIASRowDeleted(Me, New DOCUMENTO_INCIDENCIASRowChangeEvent(CType(e.Row,DOCUMENTO_INCIDENCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DOCUMENTO_INCIDENCIASRowDeletingEvent) Is Nothing) Then
                RaiseEvent DOCUMENTO_INCIDENCIASRowDeleting(Me, New DOCUMENTO_INCIDENCIASRowChangeEvent(CType(e.Row,DOCUMENTO_INCIDENCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDOCUMENTO_INCIDENCIASRow(ByVal row As DOCUMENTO_INCIDENCIASRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DOCUMENTO_INCIDENCIASRow
        Inherits Global.System.Data.DataRow
        
        Private tableDOCUMENTO_INCIDENCIAS As DOCUMENTO_INCIDENCIASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOCUMENTO_INCIDENCIAS = CType(Me.Table,DOCUMENTO_INCIDENCIASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDINCIDENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.NIDINCIDENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIDINCIDENCIA' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.NIDINCIDENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPCION' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHAEMISION() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.FECHAEMISIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHAEMISION' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.FECHAEMISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDDOCUMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.NIDDOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIDDOCUMENTO' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.NIDDOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDUSUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.NIDUSUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIDUSUARIO' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.NIDUSUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USUARIO' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOINCIDENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.TIPOINCIDENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPOINCIDENCIA' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.TIPOINCIDENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_INCIDENCIAS.EMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPRESA' in table 'DOCUMENTO_INCIDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_INCIDENCIAS.EMPRESAColumn) = value
            End Set
        End Property
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DOCUMENTO_INCIDENCIASRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DOCUMENTO_INCIDENCIASRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DOCUMENTO_INCIDENCIASRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DOCUMENTO_INCIDENCIASRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
        
End Class
