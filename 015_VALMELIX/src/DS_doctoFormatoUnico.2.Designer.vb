Option Strict Off
Option Explicit On

Partial Public Class DS_doctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnFechaDeCreacion As Global.System.Data.DataColumn
        
        Private columnNombreDeUsuario As Global.System.Data.DataColumn
        
        Private columnTipoDeSolicitud As Global.System.Data.DataColumn
        
        Private columnNombreTipoDeSolicitud As Global.System.Data.DataColumn
        
        Private columnTipoDeTramite As Global.System.Data.DataColumn
        
        Private columnNombreTipoDeTramite As Global.System.Data.DataColumn
        
        Private columnTipoDeEmpresa As Global.System.Data.DataColumn
        
        Private columnNombreTipoDeEmpresa As Global.System.Data.DataColumn
        
        Private columnAreaDeTrabajo As Global.System.Data.DataColumn
        
        Private columnNombreAreaDeTrabajo As Global.System.Data.DataColumn
        
        Private columnCantidadEntregada As Global.System.Data.DataColumn
        
        Private columnNidEmpresa As Global.System.Data.DataColumn
        
        Private columnNombreNidEmpresa As Global.System.Data.DataColumn
        
        Private columnFechaDeEntrega As Global.System.Data.DataColumn
        
        Private columnFechaDeActualizacion As Global.System.Data.DataColumn
        
        Private columnFechaInicioDeVigencia As Global.System.Data.DataColumn
        
        Private columnFechaFinDeVigencia As Global.System.Data.DataColumn
        
        Private columnEntregaCredencial As Global.System.Data.DataColumn
        
        Private columnPatente As Global.System.Data.DataColumn
        
        Private columnNombreAgenteAduanal As Global.System.Data.DataColumn
        
        Private columnNombreAreaEspecifica As Global.System.Data.DataColumn
        
        Private columnIDCredencial As Global.System.Data.DataColumn
        
        Private columnNombreRazonSocial As Global.System.Data.DataColumn
        
        Private columnNombreEmpresaProveedora As Global.System.Data.DataColumn
        
        Private columnNombreAcuseDeRecibo As Global.System.Data.DataColumn
        
        Private columnNombreResponsable As Global.System.Data.DataColumn
        
        Private columnNombreRepresentanteLegal As Global.System.Data.DataColumn
        
        Private columnMotivoDeActividad As Global.System.Data.DataColumn
        
        Private columnObservacionesGenerales As Global.System.Data.DataColumn
        
        Private columnFirmaElectronica As Global.System.Data.DataColumn
        
        Private columnCodigoDeBarras As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FORMATOUNICO"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaDeCreacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDeCreacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreDeUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreDeUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeSolicitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeSolicitud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoDeSolicitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoDeSolicitud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeTramiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeTramite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoDeTramiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoDeTramite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoDeEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoDeEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaDeTrabajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaDeTrabajo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreAreaDeTrabajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreAreaDeTrabajo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadEntregadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadEntregada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NidEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNidEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreNidEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreNidEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaDeEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDeEntrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaDeActualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDeActualizacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicioDeVigenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicioDeVigencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinDeVigenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinDeVigencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntregaCredencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntregaCredencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreAgenteAduanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreAgenteAduanal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreAreaEspecificaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreAreaEspecifica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDCredencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCredencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreRazonSocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreRazonSocial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreEmpresaProveedoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmpresaProveedora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreAcuseDeReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreAcuseDeRecibo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreResponsable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreRepresentanteLegalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreRepresentanteLegal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MotivoDeActividadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivoDeActividad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesGeneralesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesGenerales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaElectronicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaElectronica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoDeBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoDeBarras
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As FORMATOUNICORow
            Get
                Return CType(Me.Rows(index),FORMATOUNICORow)
            End Get
        End Property
        
        Public Event FORMATOUNICORowChanging As FORMATOUNICORowChangeEventHandler
        
        Public Event FORMATOUNICORowChanged As FORMATOUNICORowChangeEventHandler
        
        Public Event FORMATOUNICORowDeleting As FORMATOUNICORowChangeEventHandler
        
        Public Event FORMATOUNICORowDeleted As FORMATOUNICORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICORow(ByVal row As FORMATOUNICORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICORow( _
                    ByVal Codigo As String,  _
                    ByVal FechaDeCreacion As String,  _
                    ByVal NombreDeUsuario As String,  _
                    ByVal TipoDeSolicitud As String,  _
                    ByVal NombreTipoDeSolicitud As String,  _
                    ByVal TipoDeTramite As String,  _
                    ByVal NombreTipoDeTramite As String,  _
                    ByVal TipoDeEmpresa As String,  _
                    ByVal NombreTipoDeEmpresa As String,  _
                    ByVal AreaDeTrabajo As String,  _
                    ByVal NombreAreaDeTrabajo As String,  _
                    ByVal CantidadEntregada As String,  _
                    ByVal NidEmpresa As String,  _
                    ByVal NombreNidEmpresa As String,  _
                    ByVal FechaDeEntrega As String,  _
                    ByVal FechaDeActualizacion As String,  _
                    ByVal FechaInicioDeVigencia As String,  _
                    ByVal FechaFinDeVigencia As String,  _
                    ByVal EntregaCredencial As String,  _
                    ByVal Patente As String,  _
                    ByVal NombreAgenteAduanal As String,  _
                    ByVal NombreAreaEspecifica As String,  _
                    ByVal IDCredencial As String,  _
                    ByVal NombreRazonSocial As String,  _
                    ByVal NombreEmpresaProveedora As String,  _
                    ByVal NombreAcuseDeRecibo As String,  _
                    ByVal NombreResponsable As String,  _
                    ByVal NombreRepresentanteLegal As String,  _
                    ByVal MotivoDeActividad As String,  _
                    ByVal ObservacionesGenerales As String,  _
                    ByVal FirmaElectronica As String,  _
                    ByVal CodigoDeBarras() As Byte) As FORMATOUNICORow
            Dim rowFORMATOUNICORow As FORMATOUNICORow = CType(Me.NewRow,FORMATOUNICORow)
            Dim columnValuesArray() As Object = New Object() {Codigo, FechaDeCreacion, NombreDeUsuario, TipoDeSolicitud, NombreTipoDeSolicitud, TipoDeTramite, NombreTipoDeTramite, TipoDeEmpresa, NombreTipoDeEmpresa, AreaDeTrabajo, NombreAreaDeTrabajo, CantidadEntregada, NidEmpresa, NombreNidEmpresa, FechaDeEntrega, FechaDeActualizacion, FechaInicioDeVigencia, FechaFinDeVigencia, EntregaCredencial, Patente, NombreAgenteAduanal, NombreAreaEspecifica, IDCredencial, NombreRazonSocial, NombreEmpresaProveedora, NombreAcuseDeRecibo, NombreResponsable, NombreRepresentanteLegal, MotivoDeActividad, ObservacionesGenerales, FirmaElectronica, CodigoDeBarras}
            rowFORMATOUNICORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICORow)
            Return rowFORMATOUNICORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICODataTable = CType(MyBase.Clone,FORMATOUNICODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFechaDeCreacion = MyBase.Columns("FechaDeCreacion")
            Me.columnNombreDeUsuario = MyBase.Columns("NombreDeUsuario")
            Me.columnTipoDeSolicitud = MyBase.Columns("TipoDeSolicitud")
            Me.columnNombreTipoDeSolicitud = MyBase.Columns("NombreTipoDeSolicitud")
            Me.columnTipoDeTramite = MyBase.Columns("TipoDeTramite")
            Me.columnNombreTipoDeTramite = MyBase.Columns("NombreTipoDeTramite")
            Me.columnTipoDeEmpresa = MyBase.Columns("TipoDeEmpresa")
            Me.columnNombreTipoDeEmpresa = MyBase.Columns("NombreTipoDeEmpresa")
            Me.columnAreaDeTrabajo = MyBase.Columns("AreaDeTrabajo")
            Me.columnNombreAreaDeTrabajo = MyBase.Columns("NombreAreaDeTrabajo")
            Me.columnCantidadEntregada = MyBase.Columns("CantidadEntregada")
            Me.columnNidEmpresa = MyBase.Columns("NidEmpresa")
            Me.columnNombreNidEmpresa = MyBase.Columns("NombreNidEmpresa")
            Me.columnFechaDeEntrega = MyBase.Columns("FechaDeEntrega")
            Me.columnFechaDeActualizacion = MyBase.Columns("FechaDeActualizacion")
            Me.columnFechaInicioDeVigencia = MyBase.Columns("FechaInicioDeVigencia")
            Me.columnFechaFinDeVigencia = MyBase.Columns("FechaFinDeVigencia")
            Me.columnEntregaCredencial = MyBase.Columns("EntregaCredencial")
            Me.columnPatente = MyBase.Columns("Patente")
            Me.columnNombreAgenteAduanal = MyBase.Columns("NombreAgenteAduanal")
            Me.columnNombreAreaEspecifica = MyBase.Columns("NombreAreaEspecifica")
            Me.columnIDCredencial = MyBase.Columns("IDCredencial")
            Me.columnNombreRazonSocial = MyBase.Columns("NombreRazonSocial")
            Me.columnNombreEmpresaProveedora = MyBase.Columns("NombreEmpresaProveedora")
            Me.columnNombreAcuseDeRecibo = MyBase.Columns("NombreAcuseDeRecibo")
            Me.columnNombreResponsable = MyBase.Columns("NombreResponsable")
            Me.columnNombreRepresentanteLegal = MyBase.Columns("NombreRepresentanteLegal")
            Me.columnMotivoDeActividad = MyBase.Columns("MotivoDeActividad")
            Me.columnObservacionesGenerales = MyBase.Columns("ObservacionesGenerales")
            Me.columnFirmaElectronica = MyBase.Columns("FirmaElectronica")
            Me.columnCodigoDeBarras = MyBase.Columns("CodigoDeBarras")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFechaDeCreacion = New Global.System.Data.DataColumn("FechaDeCreacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDeCreacion)
            Me.columnNombreDeUsuario = New Global.System.Data.DataColumn("NombreDeUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreDeUsuario)
            Me.columnTipoDeSolicitud = New Global.System.Data.DataColumn("TipoDeSolicitud", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeSolicitud)
            Me.columnNombreTipoDeSolicitud = New Global.System.Data.DataColumn("NombreTipoDeSolicitud", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoDeSolicitud)
            Me.columnTipoDeTramite = New Global.System.Data.DataColumn("TipoDeTramite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeTramite)
            Me.columnNombreTipoDeTramite = New Global.System.Data.DataColumn("NombreTipoDeTramite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoDeTramite)
            Me.columnTipoDeEmpresa = New Global.System.Data.DataColumn("TipoDeEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeEmpresa)
            Me.columnNombreTipoDeEmpresa = New Global.System.Data.DataColumn("NombreTipoDeEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoDeEmpresa)
            Me.columnAreaDeTrabajo = New Global.System.Data.DataColumn("AreaDeTrabajo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaDeTrabajo)
            Me.columnNombreAreaDeTrabajo = New Global.System.Data.DataColumn("NombreAreaDeTrabajo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreAreaDeTrabajo)
            Me.columnCantidadEntregada = New Global.System.Data.DataColumn("CantidadEntregada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadEntregada)
            Me.columnNidEmpresa = New Global.System.Data.DataColumn("NidEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNidEmpresa)
            Me.columnNombreNidEmpresa = New Global.System.Data.DataColumn("NombreNidEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreNidEmpresa)
            Me.columnFechaDeEntrega = New Global.System.Data.DataColumn("FechaDeEntrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDeEntrega)
            Me.columnFechaDeActualizacion = New Global.System.Data.DataColumn("FechaDeActualizacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDeActualizacion)
            Me.columnFechaInicioDeVigencia = New Global.System.Data.DataColumn("FechaInicioDeVigencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicioDeVigencia)
            Me.columnFechaFinDeVigencia = New Global.System.Data.DataColumn("FechaFinDeVigencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinDeVigencia)
            Me.columnEntregaCredencial = New Global.System.Data.DataColumn("EntregaCredencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntregaCredencial)
            Me.columnPatente = New Global.System.Data.DataColumn("Patente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatente)
            Me.columnNombreAgenteAduanal = New Global.System.Data.DataColumn("NombreAgenteAduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreAgenteAduanal)
            Me.columnNombreAreaEspecifica = New Global.System.Data.DataColumn("NombreAreaEspecifica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreAreaEspecifica)
            Me.columnIDCredencial = New Global.System.Data.DataColumn("IDCredencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCredencial)
            Me.columnNombreRazonSocial = New Global.System.Data.DataColumn("NombreRazonSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreRazonSocial)
            Me.columnNombreEmpresaProveedora = New Global.System.Data.DataColumn("NombreEmpresaProveedora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpresaProveedora)
            Me.columnNombreAcuseDeRecibo = New Global.System.Data.DataColumn("NombreAcuseDeRecibo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreAcuseDeRecibo)
            Me.columnNombreResponsable = New Global.System.Data.DataColumn("NombreResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreResponsable)
            Me.columnNombreRepresentanteLegal = New Global.System.Data.DataColumn("NombreRepresentanteLegal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreRepresentanteLegal)
            Me.columnMotivoDeActividad = New Global.System.Data.DataColumn("MotivoDeActividad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivoDeActividad)
            Me.columnObservacionesGenerales = New Global.System.Data.DataColumn("ObservacionesGenerales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesGenerales)
            Me.columnFirmaElectronica = New Global.System.Data.DataColumn("FirmaElectronica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaElectronica)
            Me.columnCodigoDeBarras = New Global.System.Data.DataColumn("CodigoDeBarras", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDeBarras)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, false))
            Me.columnCodigo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICORow() As FORMATOUNICORow
            Return CType(Me.NewRow,FORMATOUNICORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FORMATOUNICORowChanged(Me, New FORMATOUNICORowChangeEvent(CType(e.Row,FORMATOUNICORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FORMATOUNICORowChanging(Me, New FORMATOUNICORowChangeEvent(CType(e.Row,FORMATOUNICORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FORMATOUNICORowDeleted(Me, New FORMATOUNICORowChangeEvent(CType(e.Row,FORMATOUNICORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FORMATOUNICORowDeleting(Me, New FORMATOUNICORowChangeEvent(CType(e.Row,FORMATOUNICORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFORMATOUNICORow(ByVal row As FORMATOUNICORow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
