' The rest of the typed DataSet DS_docfirma (the signed copy of a document): the DataSet itself and the
' ENCABEZADO, DETALLE and IMPORTADOR EXPORTADOR tables that the other pieces name.
Option Strict Off
Option Explicit On

Partial Public Class DS_docfirma
        
    Private tableENCABEZADO As ENCABEZADODataTable
        
    Private tableDETALLE As DETALLEDataTable
        
    Private tableIMPORTADOR_EXPORTADOR As IMPORTADOR_EXPORTADORDataTable
        
    Private tableTRASLADOS As TRASLADOSDataTable
        
    Private tableAGENTE_ADUANAL As AGENTE_ADUANALDataTable
        
    Private tableAUTORIZACION_RECINTO As AUTORIZACION_RECINTODataTable
        
    Private tableDATOS_VEHICULO As DATOS_VEHICULODataTable
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ENCABEZADO() As ENCABEZADODataTable
        Get
            Return Me.tableENCABEZADO
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property DETALLE() As DETALLEDataTable
        Get
            Return Me.tableDETALLE
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property IMPORTADOR_EXPORTADOR() As IMPORTADOR_EXPORTADORDataTable
        Get
            Return Me.tableIMPORTADOR_EXPORTADOR
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TRASLADOS() As TRASLADOSDataTable
        Get
            Return Me.tableTRASLADOS
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property AGENTE_ADUANAL() As AGENTE_ADUANALDataTable
        Get
            Return Me.tableAGENTE_ADUANAL
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property AUTORIZACION_RECINTO() As AUTORIZACION_RECINTODataTable
        Get
            Return Me.tableAUTORIZACION_RECINTO
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property DATOS_VEHICULO() As DATOS_VEHICULODataTable
        Get
            Return Me.tableDATOS_VEHICULO
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_docfirma = CType(MyBase.Clone,DS_docfirma)
        cln.InitVars
        Return cln
    End Function
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableENCABEZADO = CType(MyBase.Tables("ENCABEZADO"),ENCABEZADODataTable)
        If (initTable = true) Then
            If (Not (Me.tableENCABEZADO) Is Nothing) Then
                Me.tableENCABEZADO.InitVars
            End If
        End If
        Me.tableDETALLE = CType(MyBase.Tables("DETALLE"),DETALLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDETALLE) Is Nothing) Then
                Me.tableDETALLE.InitVars
            End If
        End If
        Me.tableIMPORTADOR_EXPORTADOR = CType(MyBase.Tables("IMPORTADOR EXPORTADOR"),IMPORTADOR_EXPORTADORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIMPORTADOR_EXPORTADOR) Is Nothing) Then
                Me.tableIMPORTADOR_EXPORTADOR.InitVars
            End If
        End If
        Me.tableTRASLADOS = CType(MyBase.Tables("TRASLADOS"),TRASLADOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRASLADOS) Is Nothing) Then
                Me.tableTRASLADOS.InitVars
            End If
        End If
        Me.tableAGENTE_ADUANAL = CType(MyBase.Tables("AGENTE ADUANAL"),AGENTE_ADUANALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGENTE_ADUANAL) Is Nothing) Then
                Me.tableAGENTE_ADUANAL.InitVars
            End If
        End If
        Me.tableAUTORIZACION_RECINTO = CType(MyBase.Tables("AUTORIZACION RECINTO"),AUTORIZACION_RECINTODataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUTORIZACION_RECINTO) Is Nothing) Then
                Me.tableAUTORIZACION_RECINTO.InitVars
            End If
        End If
        Me.tableDATOS_VEHICULO = CType(MyBase.Tables("DATOS VEHICULO"),DATOS_VEHICULODataTable)
        If (initTable = true) Then
            If (Not (Me.tableDATOS_VEHICULO) Is Nothing) Then
                Me.tableDATOS_VEHICULO.InitVars
            End If
        End If
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_docfirma"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_docfirma.xsd"
        Me.EnforceConstraints = true
        Me.tableENCABEZADO = New ENCABEZADODataTable()
        MyBase.Tables.Add(Me.tableENCABEZADO)
        Me.tableDETALLE = New DETALLEDataTable()
        MyBase.Tables.Add(Me.tableDETALLE)
        Me.tableIMPORTADOR_EXPORTADOR = New IMPORTADOR_EXPORTADORDataTable()
        MyBase.Tables.Add(Me.tableIMPORTADOR_EXPORTADOR)
        Me.tableTRASLADOS = New TRASLADOSDataTable()
        MyBase.Tables.Add(Me.tableTRASLADOS)
        Me.tableAGENTE_ADUANAL = New AGENTE_ADUANALDataTable()
        MyBase.Tables.Add(Me.tableAGENTE_ADUANAL)
        Me.tableAUTORIZACION_RECINTO = New AUTORIZACION_RECINTODataTable()
        MyBase.Tables.Add(Me.tableAUTORIZACION_RECINTO)
        Me.tableDATOS_VEHICULO = New DATOS_VEHICULODataTable()
        MyBase.Tables.Add(Me.tableDATOS_VEHICULO)
        Me.Relations.Add(New Global.System.Data.DataRelation("ENCABEZADO_DETALLE", New Global.System.Data.DataColumn() {Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn}, New Global.System.Data.DataColumn() {Me.tableDETALLE.FOLIO_DE_INGRESOColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("ENCABEZADO_IMPORTADOR EXPORTADOR", New Global.System.Data.DataColumn() {Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn}, New Global.System.Data.DataColumn() {Me.tableIMPORTADOR_EXPORTADOR.FOLIO_INGRESOColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("ENCABEZADO_TRASLADOS", New Global.System.Data.DataColumn() {Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn}, New Global.System.Data.DataColumn() {Me.tableTRASLADOS.FOLIO__DE_INGRESOColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("ENCABEZADO_AGENTE ADUANAL", New Global.System.Data.DataColumn() {Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn}, New Global.System.Data.DataColumn() {Me.tableAGENTE_ADUANAL.FOLIO_DE_INGRESOColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("ENCABEZADO_AUTORIZACION RECINTO", New Global.System.Data.DataColumn() {Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn}, New Global.System.Data.DataColumn() {Me.tableAUTORIZACION_RECINTO.FOLIO_DE_INGRESOColumn}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("ENCABEZADO_DATOS VEHICULO", New Global.System.Data.DataColumn() {Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn}, New Global.System.Data.DataColumn() {Me.tableDATOS_VEHICULO.FOLIO_DE_INGRESOColumn}, false))
    End Sub
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ENCABEZADODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFECHA_TRAMITE As Global.System.Data.DataColumn
        
        Private columnEMPRESA_SOLICITANTE As Global.System.Data.DataColumn
        
        Private columnRECITO_DESTINATARIO As Global.System.Data.DataColumn
        
        Private columnREGIMEN As Global.System.Data.DataColumn
        
        Private columnFOLIO_DE__INGRESO As Global.System.Data.DataColumn
        
        Private columnCOMPROMISO As Global.System.Data.DataColumn
        
        Private columnPEDIMENTO As Global.System.Data.DataColumn
        
        Private columnPESO_TOTAL_DE_MERCANCIA As Global.System.Data.DataColumn
        
        Private columnALMACEN_ASIGNADO As Global.System.Data.DataColumn
        
        Private columnTRAMO As Global.System.Data.DataColumn
        
        Private columnFILA As Global.System.Data.DataColumn
        
        Private columnCOLUMNA As Global.System.Data.DataColumn
        
        Private columnNIVEL As Global.System.Data.DataColumn
        
        Private columnCLAUSULAS_DE_LA_SOLICITUD As Global.System.Data.DataColumn
        
        Private columnCALIDAD_REVISION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ENCABEZADO"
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
        Public ReadOnly Property FECHA_TRAMITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_TRAMITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPRESA_SOLICITANTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPRESA_SOLICITANTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECITO_DESTINATARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECITO_DESTINATARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGIMEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FOLIO_DE__INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_DE__INGRESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMPROMISOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPROMISO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PEDIMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEDIMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESO_TOTAL_DE_MERCANCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_TOTAL_DE_MERCANCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALMACEN_ASIGNADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALMACEN_ASIGNADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FILAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLUMNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLUMNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLAUSULAS_DE_LA_SOLICITUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLAUSULAS_DE_LA_SOLICITUD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CALIDAD_REVISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALIDAD_REVISION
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ENCABEZADORow
            Get
                Return CType(Me.Rows(index),ENCABEZADORow)
            End Get
        End Property
        
        Public Event ENCABEZADORowChanging As ENCABEZADORowChangeEventHandler
        
        Public Event ENCABEZADORowChanged As ENCABEZADORowChangeEventHandler
        
        Public Event ENCABEZADORowDeleting As ENCABEZADORowChangeEventHandler
        
        Public Event ENCABEZADORowDeleted As ENCABEZADORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddENCABEZADORow(ByVal row As ENCABEZADORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddENCABEZADORow(ByVal FECHA_TRAMITE As String, ByVal EMPRESA_SOLICITANTE As String, ByVal RECITO_DESTINATARIO As String, ByVal REGIMEN As String, ByVal FOLIO_DE__INGRESO As String, ByVal COMPROMISO As String, ByVal PEDIMENTO As String, ByVal PESO_TOTAL_DE_MERCANCIA As String, ByVal ALMACEN_ASIGNADO As String, ByVal TRAMO As String, ByVal FILA As String, ByVal COLUMNA As String, ByVal NIVEL As String, ByVal CLAUSULAS_DE_LA_SOLICITUD As String, ByVal CALIDAD_REVISION As String) As ENCABEZADORow
            Dim rowENCABEZADORow As ENCABEZADORow = CType(Me.NewRow,ENCABEZADORow)
            Dim columnValuesArray() As Object = New Object() {FECHA_TRAMITE, EMPRESA_SOLICITANTE, RECITO_DESTINATARIO, REGIMEN, FOLIO_DE__INGRESO, COMPROMISO, PEDIMENTO, PESO_TOTAL_DE_MERCANCIA, ALMACEN_ASIGNADO, TRAMO, FILA, COLUMNA, NIVEL, CLAUSULAS_DE_LA_SOLICITUD, CALIDAD_REVISION}
            rowENCABEZADORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowENCABEZADORow)
            Return rowENCABEZADORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ENCABEZADODataTable = CType(MyBase.Clone,ENCABEZADODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ENCABEZADODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFECHA_TRAMITE = MyBase.Columns("FECHA_TRAMITE")
            Me.columnEMPRESA_SOLICITANTE = MyBase.Columns("EMPRESA_SOLICITANTE")
            Me.columnRECITO_DESTINATARIO = MyBase.Columns("RECITO_DESTINATARIO")
            Me.columnREGIMEN = MyBase.Columns("REGIMEN")
            Me.columnFOLIO_DE__INGRESO = MyBase.Columns("FOLIO_DE__INGRESO")
            Me.columnCOMPROMISO = MyBase.Columns("COMPROMISO")
            Me.columnPEDIMENTO = MyBase.Columns("PEDIMENTO")
            Me.columnPESO_TOTAL_DE_MERCANCIA = MyBase.Columns("PESO_TOTAL_DE_MERCANCIA")
            Me.columnALMACEN_ASIGNADO = MyBase.Columns("ALMACEN_ASIGNADO")
            Me.columnTRAMO = MyBase.Columns("TRAMO")
            Me.columnFILA = MyBase.Columns("FILA")
            Me.columnCOLUMNA = MyBase.Columns("COLUMNA")
            Me.columnNIVEL = MyBase.Columns("NIVEL")
            Me.columnCLAUSULAS_DE_LA_SOLICITUD = MyBase.Columns("CLAUSULAS_DE_LA_SOLICITUD")
            Me.columnCALIDAD_REVISION = MyBase.Columns("CALIDAD_REVISION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFECHA_TRAMITE = New Global.System.Data.DataColumn("FECHA_TRAMITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_TRAMITE)
            Me.columnEMPRESA_SOLICITANTE = New Global.System.Data.DataColumn("EMPRESA_SOLICITANTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPRESA_SOLICITANTE)
            Me.columnRECITO_DESTINATARIO = New Global.System.Data.DataColumn("RECITO_DESTINATARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECITO_DESTINATARIO)
            Me.columnREGIMEN = New Global.System.Data.DataColumn("REGIMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGIMEN)
            Me.columnFOLIO_DE__INGRESO = New Global.System.Data.DataColumn("FOLIO_DE__INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_DE__INGRESO)
            Me.columnCOMPROMISO = New Global.System.Data.DataColumn("COMPROMISO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPROMISO)
            Me.columnPEDIMENTO = New Global.System.Data.DataColumn("PEDIMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEDIMENTO)
            Me.columnPESO_TOTAL_DE_MERCANCIA = New Global.System.Data.DataColumn("PESO_TOTAL_DE_MERCANCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_TOTAL_DE_MERCANCIA)
            Me.columnALMACEN_ASIGNADO = New Global.System.Data.DataColumn("ALMACEN_ASIGNADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMACEN_ASIGNADO)
            Me.columnTRAMO = New Global.System.Data.DataColumn("TRAMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAMO)
            Me.columnFILA = New Global.System.Data.DataColumn("FILA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILA)
            Me.columnCOLUMNA = New Global.System.Data.DataColumn("COLUMNA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLUMNA)
            Me.columnNIVEL = New Global.System.Data.DataColumn("NIVEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIVEL)
            Me.columnCLAUSULAS_DE_LA_SOLICITUD = New Global.System.Data.DataColumn("CLAUSULAS_DE_LA_SOLICITUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLAUSULAS_DE_LA_SOLICITUD)
            Me.columnCALIDAD_REVISION = New Global.System.Data.DataColumn("CALIDAD_REVISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALIDAD_REVISION)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewENCABEZADORow() As ENCABEZADORow
            Return CType(Me.NewRow,ENCABEZADORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ENCABEZADORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ENCABEZADORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ENCABEZADORowChangedEvent) Is Nothing) Then
                RaiseEvent ENCABEZADORowChanged(Me, New ENCABEZADORowChangeEvent(CType(e.Row,ENCABEZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ENCABEZADORowChangingEvent) Is Nothing) Then
                RaiseEvent ENCABEZADORowChanging(Me, New ENCABEZADORowChangeEvent(CType(e.Row,ENCABEZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ENCABEZADORowDeletedEvent) Is Nothing) Then
                RaiseEvent ENCABEZADORowDeleted(Me, New ENCABEZADORowChangeEvent(CType(e.Row,ENCABEZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ENCABEZADORowDeletingEvent) Is Nothing) Then
                RaiseEvent ENCABEZADORowDeleting(Me, New ENCABEZADORowChangeEvent(CType(e.Row,ENCABEZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveENCABEZADORow(ByVal row As ENCABEZADORow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    Partial Public Class ENCABEZADORow
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DETALLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFOLIO_DE_INGRESO As Global.System.Data.DataColumn
        
        Private columnMARCAS_Y_NUMEROS As Global.System.Data.DataColumn
        
        Private columnCAPACIDAD As Global.System.Data.DataColumn
        
        Private columnSELLOS As Global.System.Data.DataColumn
        
        Private columnPESO_NETO_MERCANCIA_KG As Global.System.Data.DataColumn
        
        Private columnTARA_CONTENEDOR_KG As Global.System.Data.DataColumn
        
        Private columnPESO_BRUTO_CONTENEDOR_KG As Global.System.Data.DataColumn
        
        Private columnTIPO_CONTENEDOR As Global.System.Data.DataColumn
        
        Private columnIMO As Global.System.Data.DataColumn
        
        Private columnUN As Global.System.Data.DataColumn
        
        Private columnEMBALAJE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DETALLE"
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
        Public ReadOnly Property FOLIO_DE_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_DE_INGRESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARCAS_Y_NUMEROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARCAS_Y_NUMEROS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPACIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPACIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SELLOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSELLOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESO_NETO_MERCANCIA_KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_NETO_MERCANCIA_KG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TARA_CONTENEDOR_KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARA_CONTENEDOR_KG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESO_BRUTO_CONTENEDOR_KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO_BRUTO_CONTENEDOR_KG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPO_CONTENEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_CONTENEDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBALAJE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DETALLERow
            Get
                Return CType(Me.Rows(index),DETALLERow)
            End Get
        End Property
        
        Public Event DETALLERowChanging As DETALLERowChangeEventHandler
        
        Public Event DETALLERowChanged As DETALLERowChangeEventHandler
        
        Public Event DETALLERowDeleting As DETALLERowChangeEventHandler
        
        Public Event DETALLERowDeleted As DETALLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDETALLERow(ByVal row As DETALLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDETALLERow(ByVal FOLIO_DE_INGRESO As String, ByVal MARCAS_Y_NUMEROS As String, ByVal CAPACIDAD As String, ByVal SELLOS As String, ByVal PESO_NETO_MERCANCIA_KG As String, ByVal TARA_CONTENEDOR_KG As String, ByVal PESO_BRUTO_CONTENEDOR_KG As String, ByVal TIPO_CONTENEDOR As String, ByVal IMO As String, ByVal UN As String, ByVal EMBALAJE As String) As DETALLERow
            Dim rowDETALLERow As DETALLERow = CType(Me.NewRow,DETALLERow)
            Dim columnValuesArray() As Object = New Object() {FOLIO_DE_INGRESO, MARCAS_Y_NUMEROS, CAPACIDAD, SELLOS, PESO_NETO_MERCANCIA_KG, TARA_CONTENEDOR_KG, PESO_BRUTO_CONTENEDOR_KG, TIPO_CONTENEDOR, IMO, UN, EMBALAJE}
            rowDETALLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDETALLERow)
            Return rowDETALLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DETALLEDataTable = CType(MyBase.Clone,DETALLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DETALLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFOLIO_DE_INGRESO = MyBase.Columns("FOLIO_DE_INGRESO")
            Me.columnMARCAS_Y_NUMEROS = MyBase.Columns("MARCAS_Y_NUMEROS")
            Me.columnCAPACIDAD = MyBase.Columns("CAPACIDAD")
            Me.columnSELLOS = MyBase.Columns("SELLOS")
            Me.columnPESO_NETO_MERCANCIA_KG = MyBase.Columns("PESO_NETO_MERCANCIA_KG")
            Me.columnTARA_CONTENEDOR_KG = MyBase.Columns("TARA_CONTENEDOR_KG")
            Me.columnPESO_BRUTO_CONTENEDOR_KG = MyBase.Columns("PESO_BRUTO_CONTENEDOR_KG")
            Me.columnTIPO_CONTENEDOR = MyBase.Columns("TIPO_CONTENEDOR")
            Me.columnIMO = MyBase.Columns("IMO")
            Me.columnUN = MyBase.Columns("UN")
            Me.columnEMBALAJE = MyBase.Columns("EMBALAJE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFOLIO_DE_INGRESO = New Global.System.Data.DataColumn("FOLIO_DE_INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_DE_INGRESO)
            Me.columnMARCAS_Y_NUMEROS = New Global.System.Data.DataColumn("MARCAS_Y_NUMEROS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARCAS_Y_NUMEROS)
            Me.columnCAPACIDAD = New Global.System.Data.DataColumn("CAPACIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPACIDAD)
            Me.columnSELLOS = New Global.System.Data.DataColumn("SELLOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELLOS)
            Me.columnPESO_NETO_MERCANCIA_KG = New Global.System.Data.DataColumn("PESO_NETO_MERCANCIA_KG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_NETO_MERCANCIA_KG)
            Me.columnTARA_CONTENEDOR_KG = New Global.System.Data.DataColumn("TARA_CONTENEDOR_KG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARA_CONTENEDOR_KG)
            Me.columnPESO_BRUTO_CONTENEDOR_KG = New Global.System.Data.DataColumn("PESO_BRUTO_CONTENEDOR_KG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO_BRUTO_CONTENEDOR_KG)
            Me.columnTIPO_CONTENEDOR = New Global.System.Data.DataColumn("TIPO_CONTENEDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_CONTENEDOR)
            Me.columnIMO = New Global.System.Data.DataColumn("IMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMO)
            Me.columnUN = New Global.System.Data.DataColumn("UN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUN)
            Me.columnEMBALAJE = New Global.System.Data.DataColumn("EMBALAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBALAJE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDETALLERow() As DETALLERow
            Return CType(Me.NewRow,DETALLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DETALLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DETALLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DETALLERowChangedEvent) Is Nothing) Then
                RaiseEvent DETALLERowChanged(Me, New DETALLERowChangeEvent(CType(e.Row,DETALLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DETALLERowChangingEvent) Is Nothing) Then
                RaiseEvent DETALLERowChanging(Me, New DETALLERowChangeEvent(CType(e.Row,DETALLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DETALLERowDeletedEvent) Is Nothing) Then
                RaiseEvent DETALLERowDeleted(Me, New DETALLERowChangeEvent(CType(e.Row,DETALLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DETALLERowDeletingEvent) Is Nothing) Then
                RaiseEvent DETALLERowDeleting(Me, New DETALLERowChangeEvent(CType(e.Row,DETALLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDETALLERow(ByVal row As DETALLERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    Partial Public Class DETALLERow
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IMPORTADOR_EXPORTADORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFOLIO_INGRESO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_DEL_BUQUE As Global.System.Data.DataColumn
        
        Private columnFECHA_DE_ARRIBO_DE_BUQUE As Global.System.Data.DataColumn
        
        Private columnFECHA_ESTIMADA_DE_SALIDA_DE_BUQUE As Global.System.Data.DataColumn
        
        Private columnCONOCIMIENTO_MARITIMO As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_BOOKING As Global.System.Data.DataColumn
        
        Private columnPUERTO_ORIGEN As Global.System.Data.DataColumn
        
        Private columnPUERTO_DESTINO As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_VIAJE_DEL_BUQUE As Global.System.Data.DataColumn
        
        Private columnPAIS_ORIGEN_ As Global.System.Data.DataColumn
        
        Private columnPAIS_DESTINO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_DEL_IMPORTADOR As Global.System.Data.DataColumn
        
        Private columnNOMBRE_DEL_EXPORTADOR As Global.System.Data.DataColumn
        
        Private columnDIRECCION_ As Global.System.Data.DataColumn
        
        Private columnCIUDAD As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnCODIGO_POSTAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IMPORTADOR EXPORTADOR"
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
        Public ReadOnly Property FOLIO_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_INGRESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_DEL_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_DEL_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHA_DE_ARRIBO_DE_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_DE_ARRIBO_DE_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHA_ESTIMADA_DE_SALIDA_DE_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_ESTIMADA_DE_SALIDA_DE_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONOCIMIENTO_MARITIMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONOCIMIENTO_MARITIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DE_BOOKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_BOOKING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTO_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO_ORIGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTO_DESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO_DESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DE_VIAJE_DEL_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_VIAJE_DEL_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIS_ORIGEN_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIS_ORIGEN_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIS_DESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIS_DESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_DEL_IMPORTADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_DEL_IMPORTADOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_DEL_EXPORTADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_DEL_EXPORTADOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIRECCION_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECCION_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIUDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIUDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODIGO_POSTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO_POSTAL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IMPORTADOR_EXPORTADORRow
            Get
                Return CType(Me.Rows(index),IMPORTADOR_EXPORTADORRow)
            End Get
        End Property
        
        Public Event IMPORTADOR_EXPORTADORRowChanging As IMPORTADOR_EXPORTADORRowChangeEventHandler
        
        Public Event IMPORTADOR_EXPORTADORRowChanged As IMPORTADOR_EXPORTADORRowChangeEventHandler
        
        Public Event IMPORTADOR_EXPORTADORRowDeleting As IMPORTADOR_EXPORTADORRowChangeEventHandler
        
        Public Event IMPORTADOR_EXPORTADORRowDeleted As IMPORTADOR_EXPORTADORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIMPORTADOR_EXPORTADORRow(ByVal row As IMPORTADOR_EXPORTADORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIMPORTADOR_EXPORTADORRow(ByVal FOLIO_INGRESO As String, ByVal NOMBRE_DEL_BUQUE As String, ByVal FECHA_DE_ARRIBO_DE_BUQUE As String, ByVal FECHA_ESTIMADA_DE_SALIDA_DE_BUQUE As String, ByVal CONOCIMIENTO_MARITIMO As String, ByVal NUMERO_DE_BOOKING As String, ByVal PUERTO_ORIGEN As String, ByVal PUERTO_DESTINO As String, ByVal NUMERO_DE_VIAJE_DEL_BUQUE As String, ByVal PAIS_ORIGEN_ As String, ByVal PAIS_DESTINO As String, ByVal NOMBRE_DEL_IMPORTADOR As String, ByVal NOMBRE_DEL_EXPORTADOR As String, ByVal DIRECCION_ As String, ByVal CIUDAD As String, ByVal RFC As String, ByVal CODIGO_POSTAL As String) As IMPORTADOR_EXPORTADORRow
            Dim rowIMPORTADOR_EXPORTADORRow As IMPORTADOR_EXPORTADORRow = CType(Me.NewRow,IMPORTADOR_EXPORTADORRow)
            Dim columnValuesArray() As Object = New Object() {FOLIO_INGRESO, NOMBRE_DEL_BUQUE, FECHA_DE_ARRIBO_DE_BUQUE, FECHA_ESTIMADA_DE_SALIDA_DE_BUQUE, CONOCIMIENTO_MARITIMO, NUMERO_DE_BOOKING, PUERTO_ORIGEN, PUERTO_DESTINO, NUMERO_DE_VIAJE_DEL_BUQUE, PAIS_ORIGEN_, PAIS_DESTINO, NOMBRE_DEL_IMPORTADOR, NOMBRE_DEL_EXPORTADOR, DIRECCION_, CIUDAD, RFC, CODIGO_POSTAL}
            rowIMPORTADOR_EXPORTADORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIMPORTADOR_EXPORTADORRow)
            Return rowIMPORTADOR_EXPORTADORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IMPORTADOR_EXPORTADORDataTable = CType(MyBase.Clone,IMPORTADOR_EXPORTADORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IMPORTADOR_EXPORTADORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFOLIO_INGRESO = MyBase.Columns("FOLIO_INGRESO")
            Me.columnNOMBRE_DEL_BUQUE = MyBase.Columns("NOMBRE_DEL_BUQUE")
            Me.columnFECHA_DE_ARRIBO_DE_BUQUE = MyBase.Columns("FECHA_DE_ARRIBO_DE_BUQUE")
            Me.columnFECHA_ESTIMADA_DE_SALIDA_DE_BUQUE = MyBase.Columns("FECHA_ESTIMADA_DE_SALIDA_DE_BUQUE")
            Me.columnCONOCIMIENTO_MARITIMO = MyBase.Columns("CONOCIMIENTO_MARITIMO")
            Me.columnNUMERO_DE_BOOKING = MyBase.Columns("NUMERO_DE_BOOKING")
            Me.columnPUERTO_ORIGEN = MyBase.Columns("PUERTO_ORIGEN")
            Me.columnPUERTO_DESTINO = MyBase.Columns("PUERTO_DESTINO")
            Me.columnNUMERO_DE_VIAJE_DEL_BUQUE = MyBase.Columns("NUMERO_DE_VIAJE_DEL_BUQUE")
            Me.columnPAIS_ORIGEN_ = MyBase.Columns("PAIS_ORIGEN_")
            Me.columnPAIS_DESTINO = MyBase.Columns("PAIS_DESTINO")
            Me.columnNOMBRE_DEL_IMPORTADOR = MyBase.Columns("NOMBRE_DEL_IMPORTADOR")
            Me.columnNOMBRE_DEL_EXPORTADOR = MyBase.Columns("NOMBRE_DEL_EXPORTADOR")
            Me.columnDIRECCION_ = MyBase.Columns("DIRECCION_")
            Me.columnCIUDAD = MyBase.Columns("CIUDAD")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnCODIGO_POSTAL = MyBase.Columns("CODIGO_POSTAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFOLIO_INGRESO = New Global.System.Data.DataColumn("FOLIO_INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_INGRESO)
            Me.columnNOMBRE_DEL_BUQUE = New Global.System.Data.DataColumn("NOMBRE_DEL_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_DEL_BUQUE)
            Me.columnFECHA_DE_ARRIBO_DE_BUQUE = New Global.System.Data.DataColumn("FECHA_DE_ARRIBO_DE_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_DE_ARRIBO_DE_BUQUE)
            Me.columnFECHA_ESTIMADA_DE_SALIDA_DE_BUQUE = New Global.System.Data.DataColumn("FECHA_ESTIMADA_DE_SALIDA_DE_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_ESTIMADA_DE_SALIDA_DE_BUQUE)
            Me.columnCONOCIMIENTO_MARITIMO = New Global.System.Data.DataColumn("CONOCIMIENTO_MARITIMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONOCIMIENTO_MARITIMO)
            Me.columnNUMERO_DE_BOOKING = New Global.System.Data.DataColumn("NUMERO_DE_BOOKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_BOOKING)
            Me.columnPUERTO_ORIGEN = New Global.System.Data.DataColumn("PUERTO_ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO_ORIGEN)
            Me.columnPUERTO_DESTINO = New Global.System.Data.DataColumn("PUERTO_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO_DESTINO)
            Me.columnNUMERO_DE_VIAJE_DEL_BUQUE = New Global.System.Data.DataColumn("NUMERO_DE_VIAJE_DEL_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_VIAJE_DEL_BUQUE)
            Me.columnPAIS_ORIGEN_ = New Global.System.Data.DataColumn("PAIS_ORIGEN_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIS_ORIGEN_)
            Me.columnPAIS_DESTINO = New Global.System.Data.DataColumn("PAIS_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIS_DESTINO)
            Me.columnNOMBRE_DEL_IMPORTADOR = New Global.System.Data.DataColumn("NOMBRE_DEL_IMPORTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_DEL_IMPORTADOR)
            Me.columnNOMBRE_DEL_EXPORTADOR = New Global.System.Data.DataColumn("NOMBRE_DEL_EXPORTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_DEL_EXPORTADOR)
            Me.columnDIRECCION_ = New Global.System.Data.DataColumn("DIRECCION_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIRECCION_)
            Me.columnCIUDAD = New Global.System.Data.DataColumn("CIUDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIUDAD)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnCODIGO_POSTAL = New Global.System.Data.DataColumn("CODIGO_POSTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO_POSTAL)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIMPORTADOR_EXPORTADORRow() As IMPORTADOR_EXPORTADORRow
            Return CType(Me.NewRow,IMPORTADOR_EXPORTADORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IMPORTADOR_EXPORTADORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IMPORTADOR_EXPORTADORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IMPORTADOR_EXPORTADORRowChangedEvent) Is Nothing) Then
                RaiseEvent IMPORTADOR_EXPORTADORRowChanged(Me, New IMPORTADOR_EXPORTADORRowChangeEvent(CType(e.Row,IMPORTADOR_EXPORTADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IMPORTADOR_EXPORTADORRowChangingEvent) Is Nothing) Then
                RaiseEvent IMPORTADOR_EXPORTADORRowChanging(Me, New IMPORTADOR_EXPORTADORRowChangeEvent(CType(e.Row,IMPORTADOR_EXPORTADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IMPORTADOR_EXPORTADORRowDeletedEvent) Is Nothing) Then
                RaiseEvent IMPORTADOR_EXPORTADORRowDeleted(Me, New IMPORTADOR_EXPORTADORRowChangeEvent(CType(e.Row,IMPORTADOR_EXPORTADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IMPORTADOR_EXPORTADORRowDeletingEvent) Is Nothing) Then
                RaiseEvent IMPORTADOR_EXPORTADORRowDeleting(Me, New IMPORTADOR_EXPORTADORRowChangeEvent(CType(e.Row,IMPORTADOR_EXPORTADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIMPORTADOR_EXPORTADORRow(ByVal row As IMPORTADOR_EXPORTADORRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    Partial Public Class IMPORTADOR_EXPORTADORRow
        
    End Class
        
    Partial Public Class TRASLADOSDataTable
        
    End Class
        
    Partial Public Class TRASLADOSRow
        
    End Class
        
    Partial Public Class AGENTE_ADUANALDataTable
        
    End Class
        
    Partial Public Class AGENTE_ADUANALRow
        
    End Class
        
    Partial Public Class AUTORIZACION_RECINTODataTable
        
    End Class
        
    Partial Public Class AUTORIZACION_RECINTORow
        
    End Class
        
    Partial Public Class DATOS_VEHICULODataTable
        
    End Class
        
    Partial Public Class DATOS_VEHICULORow
        
    End Class
        
End Class
