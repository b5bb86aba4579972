' The billing clients the catalog picker brings from the CatalogosEJB service.
Option Strict Off
Option Explicit On

Partial Public Class DS_CatalogosEJB
    Inherits Global.System.Data.DataSet
        
    Private tableClienteFacturacion As ClienteFacturacionDataTable
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ClienteFacturacion() As ClienteFacturacionDataTable
        Get
            Return Me.tableClienteFacturacion
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_CatalogosEJB = CType(MyBase.Clone,DS_CatalogosEJB)
        cln.InitVars
        Return cln
    End Function
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClienteFacturacion = CType(MyBase.Tables("ClienteFacturacion"),ClienteFacturacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienteFacturacion) Is Nothing) Then
                Me.tableClienteFacturacion.InitVars
            End If
        End If
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_CatalogosEJB"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_CatalogosEJB.xsd"
        Me.EnforceConstraints = true
        Me.tableClienteFacturacion = New ClienteFacturacionDataTable()
        MyBase.Tables.Add(Me.tableClienteFacturacion)
    End Sub
        
    Public Delegate Sub ClienteFacturacionRowChangeEventHandler(ByVal sender As Object, ByVal e As ClienteFacturacionRowChangeEvent)
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClienteFacturacionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columnrfc As Global.System.Data.DataColumn
        
        Private columnnumeroint As Global.System.Data.DataColumn
        
        Private columntipocliente As Global.System.Data.DataColumn
        
        Private columnactivo As Global.System.Data.DataColumn
        
        Private columnclasificacion As Global.System.Data.DataColumn
        
        Private columncurp As Global.System.Data.DataColumn
        
        Private columnempresa As Global.System.Data.DataColumn
        
        Private columnurl As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columnpais As Global.System.Data.DataColumn
        
        Private columncalle As Global.System.Data.DataColumn
        
        Private columndelegacion As Global.System.Data.DataColumn
        
        Private columncontaclave As Global.System.Data.DataColumn
        
        Private columnusamonedaext As Global.System.Data.DataColumn
        
        Private columnciudad As Global.System.Data.DataColumn
        
        Private columncp As Global.System.Data.DataColumn
        
        Private columncolonia As Global.System.Data.DataColumn
        
        Private columncontaclaveComplemento As Global.System.Data.DataColumn
        
        Private columnapellidomat As Global.System.Data.DataColumn
        
        Private columnnombrecte As Global.System.Data.DataColumn
        
        Private columnvendedor As Global.System.Data.DataColumn
        
        Private columncomentarios As Global.System.Data.DataColumn
        
        Private columnfechabaja As Global.System.Data.DataColumn
        
        Private columngiro As Global.System.Data.DataColumn
        
        Private columncontaclaveAnticipo As Global.System.Data.DataColumn
        
        Private columncliente As Global.System.Data.DataColumn
        
        Private columnfechaalta As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnapellidopat As Global.System.Data.DataColumn
        
        Private columnpersona As Global.System.Data.DataColumn
        
        Private columnsucursal As Global.System.Data.DataColumn
        
        Private columnnumeroext As Global.System.Data.DataColumn
        
        Private columnextranjero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClienteFacturacion"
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
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rfcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrfc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numerointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipocliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property activoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clasificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclasificacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property curpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property empresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelegacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contaclaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontaclave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usamonedaextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusamonedaext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ciudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnciudad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coloniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolonia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contaclaveComplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontaclaveComplemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apellidomatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapellidomat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombrecteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombrecte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomentarios
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechabajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechabaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property giroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contaclaveAnticipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontaclaveAnticipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechaaltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechaalta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apellidopatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapellidopat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property personaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpersona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property extranjeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnextranjero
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClienteFacturacionRow
            Get
                Return CType(Me.Rows(index),ClienteFacturacionRow)
            End Get
        End Property
        
        Public Event ClienteFacturacionRowChanging As ClienteFacturacionRowChangeEventHandler
        
        Public Event ClienteFacturacionRowChanged As ClienteFacturacionRowChangeEventHandler
        
        Public Event ClienteFacturacionRowDeleting As ClienteFacturacionRowChangeEventHandler
        
        Public Event ClienteFacturacionRowDeleted As ClienteFacturacionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClienteFacturacionRow(ByVal row As ClienteFacturacionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClienteFacturacionRow(ByVal nombre As String, ByVal rfc As String, ByVal numeroint As String, ByVal tipocliente As String, ByVal activo As String, ByVal clasificacion As String, ByVal curp As String, ByVal empresa As String, ByVal url As String, ByVal estado As String, ByVal pais As String, ByVal calle As String, ByVal delegacion As String, ByVal contaclave As String, ByVal usamonedaext As String, ByVal ciudad As String, ByVal cp As String, ByVal colonia As String, ByVal contaclaveComplemento As String, ByVal apellidomat As String, ByVal nombrecte As String, ByVal vendedor As String, ByVal comentarios As String, ByVal fechabaja As String, ByVal giro As String, ByVal contaclaveAnticipo As String, ByVal cliente As String, ByVal fechaalta As String, ByVal email As String, ByVal apellidopat As String, ByVal persona As String, ByVal sucursal As String, ByVal numeroext As String, ByVal extranjero As String) As ClienteFacturacionRow
            Dim rowClienteFacturacionRow As ClienteFacturacionRow = CType(Me.NewRow,ClienteFacturacionRow)
            Dim columnValuesArray() As Object = New Object() {nombre, rfc, numeroint, tipocliente, activo, clasificacion, curp, empresa, url, estado, pais, calle, delegacion, contaclave, usamonedaext, ciudad, cp, colonia, contaclaveComplemento, apellidomat, nombrecte, vendedor, comentarios, fechabaja, giro, contaclaveAnticipo, cliente, fechaalta, email, apellidopat, persona, sucursal, numeroext, extranjero}
            rowClienteFacturacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClienteFacturacionRow)
            Return rowClienteFacturacionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClienteFacturacionDataTable = CType(MyBase.Clone,ClienteFacturacionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClienteFacturacionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnrfc = MyBase.Columns("rfc")
            Me.columnnumeroint = MyBase.Columns("numeroint")
            Me.columntipocliente = MyBase.Columns("tipocliente")
            Me.columnactivo = MyBase.Columns("activo")
            Me.columnclasificacion = MyBase.Columns("clasificacion")
            Me.columncurp = MyBase.Columns("curp")
            Me.columnempresa = MyBase.Columns("empresa")
            Me.columnurl = MyBase.Columns("url")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnpais = MyBase.Columns("pais")
            Me.columncalle = MyBase.Columns("calle")
            Me.columndelegacion = MyBase.Columns("delegacion")
            Me.columncontaclave = MyBase.Columns("contaclave")
            Me.columnusamonedaext = MyBase.Columns("usamonedaext")
            Me.columnciudad = MyBase.Columns("ciudad")
            Me.columncp = MyBase.Columns("cp")
            Me.columncolonia = MyBase.Columns("colonia")
            Me.columncontaclaveComplemento = MyBase.Columns("contaclaveComplemento")
            Me.columnapellidomat = MyBase.Columns("apellidomat")
            Me.columnnombrecte = MyBase.Columns("nombrecte")
            Me.columnvendedor = MyBase.Columns("vendedor")
            Me.columncomentarios = MyBase.Columns("comentarios")
            Me.columnfechabaja = MyBase.Columns("fechabaja")
            Me.columngiro = MyBase.Columns("giro")
            Me.columncontaclaveAnticipo = MyBase.Columns("contaclaveAnticipo")
            Me.columncliente = MyBase.Columns("cliente")
            Me.columnfechaalta = MyBase.Columns("fechaalta")
            Me.columnemail = MyBase.Columns("email")
            Me.columnapellidopat = MyBase.Columns("apellidopat")
            Me.columnpersona = MyBase.Columns("persona")
            Me.columnsucursal = MyBase.Columns("sucursal")
            Me.columnnumeroext = MyBase.Columns("numeroext")
            Me.columnextranjero = MyBase.Columns("extranjero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columnrfc = New Global.System.Data.DataColumn("rfc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrfc)
            Me.columnnumeroint = New Global.System.Data.DataColumn("numeroint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroint)
            Me.columntipocliente = New Global.System.Data.DataColumn("tipocliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipocliente)
            Me.columnactivo = New Global.System.Data.DataColumn("activo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactivo)
            Me.columnclasificacion = New Global.System.Data.DataColumn("clasificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclasificacion)
            Me.columncurp = New Global.System.Data.DataColumn("curp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurp)
            Me.columnempresa = New Global.System.Data.DataColumn("empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa)
            Me.columnurl = New Global.System.Data.DataColumn("url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurl)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnpais = New Global.System.Data.DataColumn("pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpais)
            Me.columncalle = New Global.System.Data.DataColumn("calle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalle)
            Me.columndelegacion = New Global.System.Data.DataColumn("delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelegacion)
            Me.columncontaclave = New Global.System.Data.DataColumn("contaclave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontaclave)
            Me.columnusamonedaext = New Global.System.Data.DataColumn("usamonedaext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusamonedaext)
            Me.columnciudad = New Global.System.Data.DataColumn("ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciudad)
            Me.columncp = New Global.System.Data.DataColumn("cp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncp)
            Me.columncolonia = New Global.System.Data.DataColumn("colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolonia)
            Me.columncontaclaveComplemento = New Global.System.Data.DataColumn("contaclaveComplemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontaclaveComplemento)
            Me.columnapellidomat = New Global.System.Data.DataColumn("apellidomat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapellidomat)
            Me.columnnombrecte = New Global.System.Data.DataColumn("nombrecte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombrecte)
            Me.columnvendedor = New Global.System.Data.DataColumn("vendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendedor)
            Me.columncomentarios = New Global.System.Data.DataColumn("comentarios", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomentarios)
            Me.columnfechabaja = New Global.System.Data.DataColumn("fechabaja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechabaja)
            Me.columngiro = New Global.System.Data.DataColumn("giro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngiro)
            Me.columncontaclaveAnticipo = New Global.System.Data.DataColumn("contaclaveAnticipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontaclaveAnticipo)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columnfechaalta = New Global.System.Data.DataColumn("fechaalta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaalta)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnapellidopat = New Global.System.Data.DataColumn("apellidopat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapellidopat)
            Me.columnpersona = New Global.System.Data.DataColumn("persona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersona)
            Me.columnsucursal = New Global.System.Data.DataColumn("sucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsucursal)
            Me.columnnumeroext = New Global.System.Data.DataColumn("numeroext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroext)
            Me.columnextranjero = New Global.System.Data.DataColumn("extranjero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnextranjero)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClienteFacturacionRow() As ClienteFacturacionRow
            Return CType(Me.NewRow,ClienteFacturacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClienteFacturacionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClienteFacturacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClienteFacturacionRowChangedEvent) Is Nothing) Then
                RaiseEvent ClienteFacturacionRowChanged(Me, New ClienteFacturacionRowChangeEvent(CType(e.Row,ClienteFacturacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClienteFacturacionRowChangingEvent) Is Nothing) Then
                RaiseEvent ClienteFacturacionRowChanging(Me, New ClienteFacturacionRowChangeEvent(CType(e.Row,ClienteFacturacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClienteFacturacionRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClienteFacturacionRowDeleted(Me, New ClienteFacturacionRowChangeEvent(CType(e.Row,ClienteFacturacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClienteFacturacionRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClienteFacturacionRowDeleting(Me, New ClienteFacturacionRowChangeEvent(CType(e.Row,ClienteFacturacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClienteFacturacionRow(ByVal row As ClienteFacturacionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClienteFacturacionRow
        Inherits Global.System.Data.DataRow
        
        Private tableClienteFacturacion As ClienteFacturacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClienteFacturacion = CType(Me.Table,ClienteFacturacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nombre' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rfc() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.rfcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rfc' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.rfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroint() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.numerointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroint' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.numerointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipocliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.tipoclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipocliente' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.tipoclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property activo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.activoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'activo' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.activoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clasificacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.clasificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clasificacion' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.clasificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curp() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.curpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curp' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.curpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estado' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.paisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pais' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.paisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calle() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.calleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'calle' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.calleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.delegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delegacion' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.delegacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contaclave() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.contaclaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contaclave' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.contaclaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property usamonedaext() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.usamonedaextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usamonedaext' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.usamonedaextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.ciudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciudad' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.ciudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cp() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.cpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cp' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.cpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colonia() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.coloniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colonia' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.coloniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contaclaveComplemento() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.contaclaveComplementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contaclaveComplemento' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.contaclaveComplementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apellidomat() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.apellidomatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apellidomat' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.apellidomatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombrecte() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.nombrecteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nombrecte' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.nombrecteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.vendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendedor' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comentarios() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.comentariosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comentarios' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.comentariosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechabaja() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.fechabajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fechabaja' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.fechabajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property giro() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.giroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'giro' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.giroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contaclaveAnticipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.contaclaveAnticipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contaclaveAnticipo' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.contaclaveAnticipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechaalta() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.fechaaltaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fechaalta' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.fechaaltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apellidopat() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.apellidopatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apellidopat' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.apellidopatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property persona() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.personaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'persona' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.personaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sucursal' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroext() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.numeroextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroext' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.numeroextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extranjero() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienteFacturacion.extranjeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extranjero' in table 'ClienteFacturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienteFacturacion.extranjeroColumn) = value
            End Set
        End Property
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClienteFacturacionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClienteFacturacionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClienteFacturacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClienteFacturacionRow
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
