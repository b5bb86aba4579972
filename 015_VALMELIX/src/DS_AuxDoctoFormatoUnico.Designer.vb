Option Strict Off
Option Explicit On

''' <summary>
''' Working data of the port-access form (documentoFormatoUnico): the people and vehicles being captured,
''' the files of each (child rows joined by Ptda) and the document's attachments. The grids of the form
''' bind to these tables; the columns are the ones its designer bands and its Add*Row calls name.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DS_AuxDoctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    Private tableFORMATOUNICOPERSONAL As FORMATOUNICOPERSONALDataTable
    
    Private tableFORMATOUNICOPERSONAL_ARCHIVO As FORMATOUNICOPERSONAL_ARCHIVODataTable
    
    Private tableFORMATOUNICOVEHICULOS As FORMATOUNICOVEHICULOSDataTable
    
    Private tableFORMATOUNICOVEHICULO_ARCHIVO As FORMATOUNICOVEHICULO_ARCHIVODataTable
    
    Private tableARCHIVOS As ARCHIVOSDataTable
    
    Private relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO As Global.System.Data.DataRelation
    
    Private relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICOPERSONAL() As FORMATOUNICOPERSONALDataTable
        Get
            Return Me.tableFORMATOUNICOPERSONAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICOPERSONAL_ARCHIVO() As FORMATOUNICOPERSONAL_ARCHIVODataTable
        Get
            Return Me.tableFORMATOUNICOPERSONAL_ARCHIVO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICOVEHICULOS() As FORMATOUNICOVEHICULOSDataTable
        Get
            Return Me.tableFORMATOUNICOVEHICULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICOVEHICULO_ARCHIVO() As FORMATOUNICOVEHICULO_ARCHIVODataTable
        Get
            Return Me.tableFORMATOUNICOVEHICULO_ARCHIVO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARCHIVOS() As ARCHIVOSDataTable
        Get
            Return Me.tableARCHIVOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_AuxDoctoFormatoUnico = CType(MyBase.Clone,DS_AuxDoctoFormatoUnico)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableFORMATOUNICOPERSONAL = CType(MyBase.Tables("FORMATOUNICOPERSONAL"),FORMATOUNICOPERSONALDataTable)
        If (Not (Me.tableFORMATOUNICOPERSONAL) Is Nothing) Then
            Me.tableFORMATOUNICOPERSONAL.InitVars
        End If
        Me.tableFORMATOUNICOPERSONAL_ARCHIVO = CType(MyBase.Tables("FORMATOUNICOPERSONAL_ARCHIVO"),FORMATOUNICOPERSONAL_ARCHIVODataTable)
        If (Not (Me.tableFORMATOUNICOPERSONAL_ARCHIVO) Is Nothing) Then
            Me.tableFORMATOUNICOPERSONAL_ARCHIVO.InitVars
        End If
        Me.tableFORMATOUNICOVEHICULOS = CType(MyBase.Tables("FORMATOUNICOVEHICULOS"),FORMATOUNICOVEHICULOSDataTable)
        If (Not (Me.tableFORMATOUNICOVEHICULOS) Is Nothing) Then
            Me.tableFORMATOUNICOVEHICULOS.InitVars
        End If
        Me.tableFORMATOUNICOVEHICULO_ARCHIVO = CType(MyBase.Tables("FORMATOUNICOVEHICULO_ARCHIVO"),FORMATOUNICOVEHICULO_ARCHIVODataTable)
        If (Not (Me.tableFORMATOUNICOVEHICULO_ARCHIVO) Is Nothing) Then
            Me.tableFORMATOUNICOVEHICULO_ARCHIVO.InitVars
        End If
        Me.tableARCHIVOS = CType(MyBase.Tables("ARCHIVOS"),ARCHIVOSDataTable)
        If (Not (Me.tableARCHIVOS) Is Nothing) Then
            Me.tableARCHIVOS.InitVars
        End If
        Me.relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO = Me.Relations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO")
        Me.relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO = Me.Relations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_AuxDoctoFormatoUnico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_AuxDoctoFormatoUnico.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFORMATOUNICOPERSONAL = New FORMATOUNICOPERSONALDataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICOPERSONAL)
        Me.tableFORMATOUNICOPERSONAL_ARCHIVO = New FORMATOUNICOPERSONAL_ARCHIVODataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICOPERSONAL_ARCHIVO)
        Me.tableFORMATOUNICOVEHICULOS = New FORMATOUNICOVEHICULOSDataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICOVEHICULOS)
        Me.tableFORMATOUNICOVEHICULO_ARCHIVO = New FORMATOUNICOVEHICULO_ARCHIVODataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICOVEHICULO_ARCHIVO)
        Me.tableARCHIVOS = New ARCHIVOSDataTable()
        MyBase.Tables.Add(Me.tableARCHIVOS)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOPERSONAL.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOPERSONAL_ARCHIVO.PersonalPtdaColumn})
        Me.tableFORMATOUNICOPERSONAL_ARCHIVO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO = New Global.System.Data.DataRelation("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOPERSONAL.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOPERSONAL_ARCHIVO.PersonalPtdaColumn}, false)
        Me.Relations.Add(Me.relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOVEHICULOS.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOVEHICULO_ARCHIVO.VehiculoPtdaColumn})
        Me.tableFORMATOUNICOVEHICULO_ARCHIVO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO = New Global.System.Data.DataRelation("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOVEHICULOS.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICOVEHICULO_ARCHIVO.VehiculoPtdaColumn}, false)
        Me.Relations.Add(Me.relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOPERSONALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPtda As Global.System.Data.DataColumn
        
        Private columnTipoPersonal As Global.System.Data.DataColumn
        
        Private columnNombreTipoPersonal As Global.System.Data.DataColumn
        
        Private columnTipoAcceso As Global.System.Data.DataColumn
        
        Private columnNombreTipoAcceso As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnApellidoPaterno As Global.System.Data.DataColumn
        
        Private columnApellidoMaterno As Global.System.Data.DataColumn
        
        Private columnRfc As Global.System.Data.DataColumn
        
        Private columnCurp As Global.System.Data.DataColumn
        
        Private columnNss As Global.System.Data.DataColumn
        
        Private columnFechaDeNacimiento As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnIDCredencial As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FORMATOUNICOPERSONAL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoPersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPersonal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoPersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoPersonal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoAccesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAcceso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoAccesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoAcceso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoPaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoPaterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoMaternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoMaterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RfcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaDeNacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDeNacimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDCredencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCredencial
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FORMATOUNICOPERSONALRow
            Get
                Return CType(Me.Rows(index),FORMATOUNICOPERSONALRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICOPERSONALRow(ByVal row As FORMATOUNICOPERSONALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICOPERSONALRow(ByVal Ptda As String, ByVal TipoPersonal As String, ByVal NombreTipoPersonal As String, ByVal TipoAcceso As String, ByVal NombreTipoAcceso As String, ByVal Nombre As String, ByVal ApellidoPaterno As String, ByVal ApellidoMaterno As String, ByVal Rfc As String, ByVal Curp As String, ByVal Nss As String, ByVal FechaDeNacimiento As String, ByVal Folio As String, ByVal IDCredencial As String) As FORMATOUNICOPERSONALRow
            Dim rowFORMATOUNICOPERSONALRow As FORMATOUNICOPERSONALRow = CType(Me.NewRow,FORMATOUNICOPERSONALRow)
            Dim columnValuesArray() As Object = New Object() {Ptda, TipoPersonal, NombreTipoPersonal, TipoAcceso, NombreTipoAcceso, Nombre, ApellidoPaterno, ApellidoMaterno, Rfc, Curp, Nss, FechaDeNacimiento, Folio, IDCredencial}
            rowFORMATOUNICOPERSONALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICOPERSONALRow)
            Return rowFORMATOUNICOPERSONALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICOPERSONALDataTable = CType(MyBase.Clone,FORMATOUNICOPERSONALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICOPERSONALDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPtda = MyBase.Columns("Ptda")
            Me.columnTipoPersonal = MyBase.Columns("TipoPersonal")
            Me.columnNombreTipoPersonal = MyBase.Columns("NombreTipoPersonal")
            Me.columnTipoAcceso = MyBase.Columns("TipoAcceso")
            Me.columnNombreTipoAcceso = MyBase.Columns("NombreTipoAcceso")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnApellidoPaterno = MyBase.Columns("ApellidoPaterno")
            Me.columnApellidoMaterno = MyBase.Columns("ApellidoMaterno")
            Me.columnRfc = MyBase.Columns("Rfc")
            Me.columnCurp = MyBase.Columns("Curp")
            Me.columnNss = MyBase.Columns("Nss")
            Me.columnFechaDeNacimiento = MyBase.Columns("FechaDeNacimiento")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnIDCredencial = MyBase.Columns("IDCredencial")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda)
            Me.columnTipoPersonal = New Global.System.Data.DataColumn("TipoPersonal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPersonal)
            Me.columnNombreTipoPersonal = New Global.System.Data.DataColumn("NombreTipoPersonal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoPersonal)
            Me.columnTipoAcceso = New Global.System.Data.DataColumn("TipoAcceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAcceso)
            Me.columnNombreTipoAcceso = New Global.System.Data.DataColumn("NombreTipoAcceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoAcceso)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnApellidoPaterno = New Global.System.Data.DataColumn("ApellidoPaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaterno)
            Me.columnApellidoMaterno = New Global.System.Data.DataColumn("ApellidoMaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaterno)
            Me.columnRfc = New Global.System.Data.DataColumn("Rfc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfc)
            Me.columnCurp = New Global.System.Data.DataColumn("Curp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurp)
            Me.columnNss = New Global.System.Data.DataColumn("Nss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNss)
            Me.columnFechaDeNacimiento = New Global.System.Data.DataColumn("FechaDeNacimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDeNacimiento)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnIDCredencial = New Global.System.Data.DataColumn("IDCredencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCredencial)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPtda}, false))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICOPERSONALRow() As FORMATOUNICOPERSONALRow
            Return CType(Me.NewRow,FORMATOUNICOPERSONALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICOPERSONALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICOPERSONALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFORMATOUNICOPERSONALRow(ByVal row As FORMATOUNICOPERSONALRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOPERSONAL_ARCHIVODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPersonalPtda As Global.System.Data.DataColumn
        
        Private columnNid As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnTipoDeArchivo As Global.System.Data.DataColumn
        
        Private columnNombreTipoDeArchivo As Global.System.Data.DataColumn
        
        Private columnArchivo As Global.System.Data.DataColumn
        
        Private columnDireccionLocal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FORMATOUNICOPERSONAL_ARCHIVO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonalPtdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonalPtda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoDeArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoDeArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionLocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionLocal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FORMATOUNICOPERSONAL_ARCHIVORow
            Get
                Return CType(Me.Rows(index),FORMATOUNICOPERSONAL_ARCHIVORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICOPERSONAL_ARCHIVORow(ByVal row As FORMATOUNICOPERSONAL_ARCHIVORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICOPERSONAL_ARCHIVORow(ByVal parentFORMATOUNICOPERSONALRowByFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO As FORMATOUNICOPERSONALRow, ByVal Nid As String, ByVal Nombre As String, ByVal TipoDeArchivo As String, ByVal NombreTipoDeArchivo As String, ByVal Archivo As Byte(), ByVal DireccionLocal As String) As FORMATOUNICOPERSONAL_ARCHIVORow
            Dim rowFORMATOUNICOPERSONAL_ARCHIVORow As FORMATOUNICOPERSONAL_ARCHIVORow = CType(Me.NewRow,FORMATOUNICOPERSONAL_ARCHIVORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nid, Nombre, TipoDeArchivo, NombreTipoDeArchivo, Archivo, DireccionLocal}
            If (Not (parentFORMATOUNICOPERSONALRowByFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO) Is Nothing) Then
                columnValuesArray(0) = parentFORMATOUNICOPERSONALRowByFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO(0)
            End If
            rowFORMATOUNICOPERSONAL_ARCHIVORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICOPERSONAL_ARCHIVORow)
            Return rowFORMATOUNICOPERSONAL_ARCHIVORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICOPERSONAL_ARCHIVODataTable = CType(MyBase.Clone,FORMATOUNICOPERSONAL_ARCHIVODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICOPERSONAL_ARCHIVODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPersonalPtda = MyBase.Columns("PersonalPtda")
            Me.columnNid = MyBase.Columns("Nid")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnTipoDeArchivo = MyBase.Columns("TipoDeArchivo")
            Me.columnNombreTipoDeArchivo = MyBase.Columns("NombreTipoDeArchivo")
            Me.columnArchivo = MyBase.Columns("Archivo")
            Me.columnDireccionLocal = MyBase.Columns("DireccionLocal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPersonalPtda = New Global.System.Data.DataColumn("PersonalPtda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonalPtda)
            Me.columnNid = New Global.System.Data.DataColumn("Nid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNid)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnTipoDeArchivo = New Global.System.Data.DataColumn("TipoDeArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeArchivo)
            Me.columnNombreTipoDeArchivo = New Global.System.Data.DataColumn("NombreTipoDeArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoDeArchivo)
            Me.columnArchivo = New Global.System.Data.DataColumn("Archivo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivo)
            Me.columnDireccionLocal = New Global.System.Data.DataColumn("DireccionLocal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionLocal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICOPERSONAL_ARCHIVORow() As FORMATOUNICOPERSONAL_ARCHIVORow
            Return CType(Me.NewRow,FORMATOUNICOPERSONAL_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICOPERSONAL_ARCHIVORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICOPERSONAL_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFORMATOUNICOPERSONAL_ARCHIVORow(ByVal row As FORMATOUNICOPERSONAL_ARCHIVORow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOVEHICULOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPtda As Global.System.Data.DataColumn
        
        Private columnNombreMarca As Global.System.Data.DataColumn
        
        Private columnNombreModelo As Global.System.Data.DataColumn
        
        Private columnVin As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFechaVigenciaDePoliza As Global.System.Data.DataColumn
        
        Private columnPoliza As Global.System.Data.DataColumn
        
        Private columnPlaca As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FORMATOUNICOVEHICULOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaVigenciaDePolizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVigenciaDePoliza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoliza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FORMATOUNICOVEHICULOSRow
            Get
                Return CType(Me.Rows(index),FORMATOUNICOVEHICULOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICOVEHICULOSRow(ByVal row As FORMATOUNICOVEHICULOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICOVEHICULOSRow(ByVal Ptda As String, ByVal NombreMarca As String, ByVal NombreModelo As String, ByVal Vin As String, ByVal Folio As String, ByVal FechaVigenciaDePoliza As String, ByVal Poliza As String, ByVal Placa As String, ByVal Color As String, ByVal Observaciones As String) As FORMATOUNICOVEHICULOSRow
            Dim rowFORMATOUNICOVEHICULOSRow As FORMATOUNICOVEHICULOSRow = CType(Me.NewRow,FORMATOUNICOVEHICULOSRow)
            Dim columnValuesArray() As Object = New Object() {Ptda, NombreMarca, NombreModelo, Vin, Folio, FechaVigenciaDePoliza, Poliza, Placa, Color, Observaciones}
            rowFORMATOUNICOVEHICULOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICOVEHICULOSRow)
            Return rowFORMATOUNICOVEHICULOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICOVEHICULOSDataTable = CType(MyBase.Clone,FORMATOUNICOVEHICULOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICOVEHICULOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPtda = MyBase.Columns("Ptda")
            Me.columnNombreMarca = MyBase.Columns("NombreMarca")
            Me.columnNombreModelo = MyBase.Columns("NombreModelo")
            Me.columnVin = MyBase.Columns("Vin")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFechaVigenciaDePoliza = MyBase.Columns("FechaVigenciaDePoliza")
            Me.columnPoliza = MyBase.Columns("Poliza")
            Me.columnPlaca = MyBase.Columns("Placa")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda)
            Me.columnNombreMarca = New Global.System.Data.DataColumn("NombreMarca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreMarca)
            Me.columnNombreModelo = New Global.System.Data.DataColumn("NombreModelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreModelo)
            Me.columnVin = New Global.System.Data.DataColumn("Vin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVin)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnFechaVigenciaDePoliza = New Global.System.Data.DataColumn("FechaVigenciaDePoliza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVigenciaDePoliza)
            Me.columnPoliza = New Global.System.Data.DataColumn("Poliza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoliza)
            Me.columnPlaca = New Global.System.Data.DataColumn("Placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaca)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPtda}, false))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICOVEHICULOSRow() As FORMATOUNICOVEHICULOSRow
            Return CType(Me.NewRow,FORMATOUNICOVEHICULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICOVEHICULOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICOVEHICULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFORMATOUNICOVEHICULOSRow(ByVal row As FORMATOUNICOVEHICULOSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOVEHICULO_ARCHIVODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVehiculoPtda As Global.System.Data.DataColumn
        
        Private columnNid As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnTipoDeArchivo As Global.System.Data.DataColumn
        
        Private columnNombreTipoDeArchivo As Global.System.Data.DataColumn
        
        Private columnArchivo As Global.System.Data.DataColumn
        
        Private columnDireccionLocal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FORMATOUNICOVEHICULO_ARCHIVO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VehiculoPtdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehiculoPtda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoDeArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoDeArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionLocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionLocal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FORMATOUNICOVEHICULO_ARCHIVORow
            Get
                Return CType(Me.Rows(index),FORMATOUNICOVEHICULO_ARCHIVORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICOVEHICULO_ARCHIVORow(ByVal row As FORMATOUNICOVEHICULO_ARCHIVORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICOVEHICULO_ARCHIVORow(ByVal parentFORMATOUNICOVEHICULOSRowByFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO As FORMATOUNICOVEHICULOSRow, ByVal Nid As String, ByVal Nombre As String, ByVal TipoDeArchivo As String, ByVal NombreTipoDeArchivo As String, ByVal Archivo As Byte(), ByVal DireccionLocal As String) As FORMATOUNICOVEHICULO_ARCHIVORow
            Dim rowFORMATOUNICOVEHICULO_ARCHIVORow As FORMATOUNICOVEHICULO_ARCHIVORow = CType(Me.NewRow,FORMATOUNICOVEHICULO_ARCHIVORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nid, Nombre, TipoDeArchivo, NombreTipoDeArchivo, Archivo, DireccionLocal}
            If (Not (parentFORMATOUNICOVEHICULOSRowByFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO) Is Nothing) Then
                columnValuesArray(0) = parentFORMATOUNICOVEHICULOSRowByFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO(0)
            End If
            rowFORMATOUNICOVEHICULO_ARCHIVORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICOVEHICULO_ARCHIVORow)
            Return rowFORMATOUNICOVEHICULO_ARCHIVORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICOVEHICULO_ARCHIVODataTable = CType(MyBase.Clone,FORMATOUNICOVEHICULO_ARCHIVODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICOVEHICULO_ARCHIVODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVehiculoPtda = MyBase.Columns("VehiculoPtda")
            Me.columnNid = MyBase.Columns("Nid")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnTipoDeArchivo = MyBase.Columns("TipoDeArchivo")
            Me.columnNombreTipoDeArchivo = MyBase.Columns("NombreTipoDeArchivo")
            Me.columnArchivo = MyBase.Columns("Archivo")
            Me.columnDireccionLocal = MyBase.Columns("DireccionLocal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVehiculoPtda = New Global.System.Data.DataColumn("VehiculoPtda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehiculoPtda)
            Me.columnNid = New Global.System.Data.DataColumn("Nid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNid)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnTipoDeArchivo = New Global.System.Data.DataColumn("TipoDeArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeArchivo)
            Me.columnNombreTipoDeArchivo = New Global.System.Data.DataColumn("NombreTipoDeArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoDeArchivo)
            Me.columnArchivo = New Global.System.Data.DataColumn("Archivo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivo)
            Me.columnDireccionLocal = New Global.System.Data.DataColumn("DireccionLocal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionLocal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICOVEHICULO_ARCHIVORow() As FORMATOUNICOVEHICULO_ARCHIVORow
            Return CType(Me.NewRow,FORMATOUNICOVEHICULO_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICOVEHICULO_ARCHIVORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICOVEHICULO_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFORMATOUNICOVEHICULO_ARCHIVORow(ByVal row As FORMATOUNICOVEHICULO_ARCHIVORow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARCHIVOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNid As Global.System.Data.DataColumn
        
        Private columnARCHIVO As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnLONGITUD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARCHIVOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHIVO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LONGITUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLONGITUD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARCHIVOSRow
            Get
                Return CType(Me.Rows(index),ARCHIVOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddARCHIVOSRow(ByVal row As ARCHIVOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddARCHIVOSRow(ByVal Nid As String, ByVal ARCHIVO As Byte(), ByVal NOMBRE As String, ByVal DESCRIPCION As String, ByVal LONGITUD As String) As ARCHIVOSRow
            Dim rowARCHIVOSRow As ARCHIVOSRow = CType(Me.NewRow,ARCHIVOSRow)
            Dim columnValuesArray() As Object = New Object() {Nid, ARCHIVO, NOMBRE, DESCRIPCION, LONGITUD}
            rowARCHIVOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARCHIVOSRow)
            Return rowARCHIVOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARCHIVOSDataTable = CType(MyBase.Clone,ARCHIVOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARCHIVOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNid = MyBase.Columns("Nid")
            Me.columnARCHIVO = MyBase.Columns("ARCHIVO")
            Me.columnNOMBRE = MyBase.Columns("NOMBRE")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnLONGITUD = MyBase.Columns("LONGITUD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNid = New Global.System.Data.DataColumn("Nid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNid)
            Me.columnARCHIVO = New Global.System.Data.DataColumn("ARCHIVO", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHIVO)
            Me.columnNOMBRE = New Global.System.Data.DataColumn("NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnLONGITUD = New Global.System.Data.DataColumn("LONGITUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLONGITUD)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewARCHIVOSRow() As ARCHIVOSRow
            Return CType(Me.NewRow,ARCHIVOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARCHIVOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARCHIVOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveARCHIVOSRow(ByVal row As ARCHIVOSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOPERSONALRow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICOPERSONAL As FORMATOUNICOPERSONALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICOPERSONAL = CType(Me.Table,FORMATOUNICOPERSONALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.PtdaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPersonal() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.TipoPersonalColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.TipoPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoPersonal() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.NombreTipoPersonalColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.NombreTipoPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoAcceso() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.TipoAccesoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.TipoAccesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoAcceso() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.NombreTipoAccesoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.NombreTipoAccesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.NombreColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoPaterno() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.ApellidoPaternoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.ApellidoPaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoMaterno() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.ApellidoMaternoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.ApellidoMaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rfc() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.RfcColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.RfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curp() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.CurpColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.CurpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nss() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.NssColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.NssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaDeNacimiento() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.FechaDeNacimientoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.FechaDeNacimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.FolioColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCredencial() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL.IDCredencialColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL.IDCredencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORMATOUNICOPERSONAL_ARCHIVORows() As FORMATOUNICOPERSONAL_ARCHIVORow()
            If (Me.Table.ChildRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO") Is Nothing) Then
                Return New FORMATOUNICOPERSONAL_ARCHIVORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO")),FORMATOUNICOPERSONAL_ARCHIVORow())
            End If
        End Function
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOPERSONAL_ARCHIVORow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICOPERSONAL_ARCHIVO As FORMATOUNICOPERSONAL_ARCHIVODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICOPERSONAL_ARCHIVO = CType(Me.Table,FORMATOUNICOPERSONAL_ARCHIVODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersonalPtda() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.PersonalPtdaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.PersonalPtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nid() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.NidColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.NidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.NombreColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeArchivo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.TipoDeArchivoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.TipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoDeArchivo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.NombreTipoDeArchivoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.NombreTipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Archivo() As Byte()
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.ArchivoColumn),Byte())
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.ArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionLocal() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.DireccionLocalColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOPERSONAL_ARCHIVO.DireccionLocalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMATOUNICOPERSONALRow() As FORMATOUNICOPERSONALRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO")),FORMATOUNICOPERSONALRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO"))
            End Set
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOVEHICULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICOVEHICULOS As FORMATOUNICOVEHICULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICOVEHICULOS = CType(Me.Table,FORMATOUNICOVEHICULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.PtdaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreMarca() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.NombreMarcaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.NombreMarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreModelo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.NombreModeloColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.NombreModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vin() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.VinColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.VinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.FolioColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaVigenciaDePoliza() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.FechaVigenciaDePolizaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.FechaVigenciaDePolizaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poliza() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.PolizaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.PolizaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placa() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.PlacaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.PlacaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.ColorColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULOS.ObservacionesColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULOS.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORMATOUNICOVEHICULO_ARCHIVORows() As FORMATOUNICOVEHICULO_ARCHIVORow()
            If (Me.Table.ChildRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO") Is Nothing) Then
                Return New FORMATOUNICOVEHICULO_ARCHIVORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO")),FORMATOUNICOVEHICULO_ARCHIVORow())
            End If
        End Function
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICOVEHICULO_ARCHIVORow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICOVEHICULO_ARCHIVO As FORMATOUNICOVEHICULO_ARCHIVODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICOVEHICULO_ARCHIVO = CType(Me.Table,FORMATOUNICOVEHICULO_ARCHIVODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VehiculoPtda() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.VehiculoPtdaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.VehiculoPtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nid() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.NidColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.NidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.NombreColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeArchivo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.TipoDeArchivoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.TipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoDeArchivo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.NombreTipoDeArchivoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.NombreTipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Archivo() As Byte()
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.ArchivoColumn),Byte())
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.ArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionLocal() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.DireccionLocalColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICOVEHICULO_ARCHIVO.DireccionLocalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMATOUNICOVEHICULOSRow() As FORMATOUNICOVEHICULOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO")),FORMATOUNICOVEHICULOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO"))
            End Set
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARCHIVOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableARCHIVOS As ARCHIVOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARCHIVOS = CType(Me.Table,ARCHIVOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nid() As String
            Get
                Return CType(Me(Me.tableARCHIVOS.NidColumn),String)
            End Get
            Set
                Me(Me.tableARCHIVOS.NidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHIVO() As Byte()
            Get
                Return CType(Me(Me.tableARCHIVOS.ARCHIVOColumn),Byte())
            End Get
            Set
                Me(Me.tableARCHIVOS.ARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Return CType(Me(Me.tableARCHIVOS.NOMBREColumn),String)
            End Get
            Set
                Me(Me.tableARCHIVOS.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Return CType(Me(Me.tableARCHIVOS.DESCRIPCIONColumn),String)
            End Get
            Set
                Me(Me.tableARCHIVOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LONGITUD() As String
            Get
                Return CType(Me(Me.tableARCHIVOS.LONGITUDColumn),String)
            End Get
            Set
                Me(Me.tableARCHIVOS.LONGITUDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
