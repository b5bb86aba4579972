Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLE_FRECUENTERow
        Inherits Global.System.Data.DataRow
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCResponsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.RFCResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCResponsable' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.RFCResponsableColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreResponsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreResponsable' de la tabla 'SOLMULTIPLE_FRECUENTE' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreResponsableColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Representante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Representante' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.RepresentanteColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.EmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Embalaje' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.EmbalajeColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescEmbalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.DescEmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescEmbalaje' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.DescEmbalajeColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marcas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.MarcasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marcas' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.MarcasColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescMercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.DescMercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescMercancia' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.DescMercanciaColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.CantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.CantidadColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.PesoColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.ImoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Imo' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.ImoColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Voluminoso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.VoluminosoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Voluminoso' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.VoluminosoColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Un() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.UnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Un' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.UnColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoManiobraNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.TipoManiobraColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoManiobraNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.TipoManiobraColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.EstadoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.ArticuloColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticuloNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDestinoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoDestinoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombrePuertoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDestinoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombrePuertoDestinoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoDescargaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDescargaColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoDescargaNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDescargaColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombrePuertoDescargaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDescargaColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombrePuertoDescargaNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDescargaColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuqueNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.BuqueColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuqueNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreBuqueNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NombreBuqueColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreBuqueNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreBuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatenteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.PatenteColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatenteNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.PatenteColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.PedimentoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedimentoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.PedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegimenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.RegimenColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegimenNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.RegimenColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookingNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.BookingColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookingNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.BookingColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVidNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.VidColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVidNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.VidColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConocimientoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.ConocimientoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConocimientoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.ConocimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistroNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.RegistroColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistroNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.RegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.ClienteColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRfcNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.RfcColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRfcNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.RfcColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.DireccionColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCiudadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.CiudadColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCiudadNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.CiudadColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.CPColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.CPColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecintoOrigenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.RecintoOrigenColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecintoOrigenNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.RecintoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreRecintoOrigenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoOrigenColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreRecintoOrigenNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecintoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.RecintoDestinoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecintoDestinoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.RecintoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreRecintoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoDestinoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreRecintoDestinoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineaTransportistaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.LineaTransportistaColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineaTransportistaNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.LineaTransportistaColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChoferNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.ChoferColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChoferNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.ChoferColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlacasNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.PlacasColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlacasNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.PlacasColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoEconomicoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NoEconomicoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoEconomicoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NoEconomicoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoLicenciaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NoLicenciaColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoLicenciaNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NoLicenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCEmpAduanalNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.DCEmpAduanalColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCEmpAduanalNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.DCEmpAduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEmpAduanalNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NombreEmpAduanalColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEmpAduanalNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreEmpAduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCResponsableNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.RFCResponsableColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCResponsableNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.RFCResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreResponsableNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.NombreResponsableColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreResponsableNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.RepresentanteColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepresentanteNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.EmbalajeColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmbalajeNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.EmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.DescEmbalajeColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescEmbalajeNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.DescEmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcasNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.MarcasColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcasNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.MarcasColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.DescMercanciaColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescMercanciaNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.DescMercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.CantidadColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.PesoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.PesoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.ImoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.ImoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoluminosoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.VoluminosoColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoluminosoNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.VoluminosoColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_FRECUENTE.UnColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnNull()
            Me(Me.tableSOLMULTIPLE_FRECUENTE.UnColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
