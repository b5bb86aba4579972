Option Strict Off
Option Explicit On

Partial Public Class DS_doctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property RectificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRectificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaRectificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaRectificacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioProgramacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioProgramacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaProgramacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaProgramacion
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
        Public ReadOnly Property FEtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEta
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLERow
            Get
                Return CType(Me.Rows(index),SOLMULTIPLERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLMULTIPLERow(ByVal row As SOLMULTIPLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLMULTIPLERow(ByVal codigo As String, ByVal fechacreacion As String, ByVal NombreUsuario As String, ByVal TipoManiobra As String, ByVal Estado As String, ByVal Articulo As String, ByVal FechaSolicitud As String, ByVal FolioEntrada As String, ByVal FechaEntrada As String, ByVal PuertoDestino As String, ByVal NombrePuertoDestino As String, ByVal PuertoDescarga As String, ByVal NombrePuertoDescarga As String, ByVal Buque As String, ByVal NombreBuque As String, ByVal Patente As String, ByVal Rectificado As String, ByVal FechaRectificacion As String, ByVal FolioProgramacion As String, ByVal FechaProgramacion As String, ByVal Pedimento As String, ByVal Regimen As String, ByVal FEta As String, ByVal Booking As String, ByVal Vid As String, ByVal Conocimiento As String, ByVal Registro As String, ByVal Cliente As String, ByVal Rfc As String, ByVal Direccion As String, ByVal Ciudad As String, ByVal CP As String, ByVal RecintoOrigen As String, ByVal NombreRecintoOrigen As String, ByVal RecintoDestino As String, ByVal NombreRecintoDestino As String, ByVal LineaTransportista As String, ByVal Chofer As String, ByVal Placas As String, ByVal NoEconomico As String, ByVal NoLicencia As String, ByVal DCEmpAduanal As String, ByVal NombreEmpAduanal As String, ByVal RFCResponsable As String, ByVal NombreResponsable As String, ByVal Representante As String) As SOLMULTIPLERow
            Dim rowSOLMULTIPLERow As SOLMULTIPLERow = CType(Me.NewRow,SOLMULTIPLERow)
            Dim columnValuesArray() As Object = New Object() {codigo, fechacreacion, NombreUsuario, TipoManiobra, Estado, Articulo, FechaSolicitud, FolioEntrada, FechaEntrada, PuertoDestino, NombrePuertoDestino, PuertoDescarga, NombrePuertoDescarga, Buque, NombreBuque, Patente, Rectificado, FechaRectificacion, FolioProgramacion, FechaProgramacion, Pedimento, Regimen, FEta, Booking, Vid, Conocimiento, Registro, Cliente, Rfc, Direccion, Ciudad, CP, RecintoOrigen, NombreRecintoOrigen, RecintoDestino, NombreRecintoDestino, LineaTransportista, Chofer, Placas, NoEconomico, NoLicencia, DCEmpAduanal, NombreEmpAduanal, RFCResponsable, NombreResponsable, Representante}
            rowSOLMULTIPLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLMULTIPLERow)
            Return rowSOLMULTIPLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLMULTIPLEDataTable = CType(MyBase.Clone,SOLMULTIPLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLMULTIPLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("Codigo")
            Me.columnfechacreacion = MyBase.Columns("FechaCreacion")
            Me.columnNombreUsuario = MyBase.Columns("NombreUsuario")
            Me.columnTipoManiobra = MyBase.Columns("TipoManiobra")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnFechaSolicitud = MyBase.Columns("FechaSolicitud")
            Me.columnFolioEntrada = MyBase.Columns("FolioEntrada")
            Me.columnFechaEntrada = MyBase.Columns("FechaEntrada")
            Me.columnPuertoDestino = MyBase.Columns("PuertoDestino")
            Me.columnNombrePuertoDestino = MyBase.Columns("NombrePuertoDestino")
            Me.columnPuertoDescarga = MyBase.Columns("PuertoDescarga")
            Me.columnNombrePuertoDescarga = MyBase.Columns("NombrePuertoDescarga")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnNombreBuque = MyBase.Columns("NombreBuque")
            Me.columnPatente = MyBase.Columns("Patente")
            Me.columnRectificado = MyBase.Columns("Rectificado")
            Me.columnFechaRectificacion = MyBase.Columns("FechaRectificacion")
            Me.columnFolioProgramacion = MyBase.Columns("FolioProgramacion")
            Me.columnFechaProgramacion = MyBase.Columns("FechaProgramacion")
            Me.columnPedimento = MyBase.Columns("Pedimento")
            Me.columnRegimen = MyBase.Columns("Regimen")
            Me.columnFEta = MyBase.Columns("FEta")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columncodigo.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "codigo")
            Me.columncodigo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "codigoColumn")
            Me.columncodigo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columncodigo")
            Me.columncodigo.ExtendedProperties.Add("Generator_UserColumnName", "Codigo")
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnfechacreacion = New Global.System.Data.DataColumn("FechaCreacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnfechacreacion.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "fechacreacion")
            Me.columnfechacreacion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "fechacreacionColumn")
            Me.columnfechacreacion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnfechacreacion")
            Me.columnfechacreacion.ExtendedProperties.Add("Generator_UserColumnName", "FechaCreacion")
            MyBase.Columns.Add(Me.columnfechacreacion)
            Me.columnNombreUsuario = New Global.System.Data.DataColumn("NombreUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreUsuario)
            Me.columnTipoManiobra = New Global.System.Data.DataColumn("TipoManiobra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoManiobra)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnFechaSolicitud = New Global.System.Data.DataColumn("FechaSolicitud", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSolicitud)
            Me.columnFolioEntrada = New Global.System.Data.DataColumn("FolioEntrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioEntrada)
            Me.columnFechaEntrada = New Global.System.Data.DataColumn("FechaEntrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEntrada)
            Me.columnPuertoDestino = New Global.System.Data.DataColumn("PuertoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoDestino)
            Me.columnNombrePuertoDestino = New Global.System.Data.DataColumn("NombrePuertoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePuertoDestino)
            Me.columnPuertoDescarga = New Global.System.Data.DataColumn("PuertoDescarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoDescarga)
            Me.columnNombrePuertoDescarga = New Global.System.Data.DataColumn("NombrePuertoDescarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePuertoDescarga)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnNombreBuque = New Global.System.Data.DataColumn("NombreBuque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreBuque)
            Me.columnPatente = New Global.System.Data.DataColumn("Patente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatente)
            Me.columnRectificado = New Global.System.Data.DataColumn("Rectificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRectificado)
            Me.columnFechaRectificacion = New Global.System.Data.DataColumn("FechaRectificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaRectificacion)
            Me.columnFolioProgramacion = New Global.System.Data.DataColumn("FolioProgramacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioProgramacion)
            Me.columnFechaProgramacion = New Global.System.Data.DataColumn("FechaProgramacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaProgramacion)
            Me.columnPedimento = New Global.System.Data.DataColumn("Pedimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedimento)
            Me.columnRegimen = New Global.System.Data.DataColumn("Regimen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimen)
            Me.columnFEta = New Global.System.Data.DataColumn("FEta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEta)
            Me.columnBooking = New Global.System.Data.DataColumn("Booking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBooking)
            Me.columnVid = New Global.System.Data.DataColumn("Vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVid)
            Me.columnConocimiento = New Global.System.Data.DataColumn("Conocimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConocimiento)
            Me.columnRegistro = New Global.System.Data.DataColumn("Registro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistro)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnRfc = New Global.System.Data.DataColumn("Rfc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfc)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCiudad = New Global.System.Data.DataColumn("Ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiudad)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnRecintoOrigen = New Global.System.Data.DataColumn("RecintoOrigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecintoOrigen)
            Me.columnNombreRecintoOrigen = New Global.System.Data.DataColumn("NombreRecintoOrigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreRecintoOrigen)
            Me.columnRecintoDestino = New Global.System.Data.DataColumn("RecintoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecintoDestino)
            Me.columnNombreRecintoDestino = New Global.System.Data.DataColumn("NombreRecintoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreRecintoDestino)
            Me.columnLineaTransportista = New Global.System.Data.DataColumn("LineaTransportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaTransportista)
            Me.columnChofer = New Global.System.Data.DataColumn("Chofer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChofer)
            Me.columnPlacas = New Global.System.Data.DataColumn("Placas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacas)
            Me.columnNoEconomico = New Global.System.Data.DataColumn("NoEconomico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoEconomico)
            Me.columnNoLicencia = New Global.System.Data.DataColumn("NoLicencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoLicencia)
            Me.columnDCEmpAduanal = New Global.System.Data.DataColumn("DCEmpAduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCEmpAduanal)
            Me.columnNombreEmpAduanal = New Global.System.Data.DataColumn("NombreEmpAduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpAduanal)
            Me.columnRFCResponsable = New Global.System.Data.DataColumn("RFCResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCResponsable)
            Me.columnNombreResponsable = New Global.System.Data.DataColumn("NombreResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreResponsable)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, false))
            Me.columncodigo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLMULTIPLERow() As SOLMULTIPLERow
            Return CType(Me.NewRow,SOLMULTIPLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLMULTIPLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLMULTIPLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOLMULTIPLERowChangedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLERowChanged(Me, New SOLMULTIPLERowChangeEvent(CType(e.Row,SOLMULTIPLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOLMULTIPLERowChangingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLERowChanging(Me, New SOLMULTIPLERowChangeEvent(CType(e.Row,SOLMULTIPLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOLMULTIPLERowDeletedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLERowDeleted(Me, New SOLMULTIPLERowChangeEvent(CType(e.Row,SOLMULTIPLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOLMULTIPLERowDeletingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLERowDeleting(Me, New SOLMULTIPLERowChangeEvent(CType(e.Row,SOLMULTIPLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLMULTIPLERow(ByVal row As SOLMULTIPLERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
