Partial Public Class DS_doctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreRecintoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombreRecintoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreRecintoDestino' de la tabla 'SOLMULTIPLE' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombreRecintoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineaTransportista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.LineaTransportistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LineaTransportista' de la tabla 'SOLMULTIPLE' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.LineaTransportistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chofer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.ChoferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Chofer' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.ChoferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.PlacasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Placas' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.PlacasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoEconomico() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NoEconomicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoEconomico' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NoEconomicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoLicencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NoLicenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoLicencia' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NoLicenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCEmpAduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.DCEmpAduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DCEmpAduanal' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.DCEmpAduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmpAduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombreEmpAduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEmpAduanal' de la tabla 'SOLMULTIPLE' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombreEmpAduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCResponsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RFCResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCResponsable' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RFCResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreResponsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombreResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreResponsable' de la tabla 'SOLMULTIPLE' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombreResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Representante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Representante' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RepresentanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.codigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoNull()
            Me(Me.tableSOLMULTIPLE.codigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechacreacionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.fechacreacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechacreacionNull()
            Me(Me.tableSOLMULTIPLE.fechacreacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombreUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreUsuarioNull()
            Me(Me.tableSOLMULTIPLE.NombreUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoManiobraNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.TipoManiobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoManiobraNull()
            Me(Me.tableSOLMULTIPLE.TipoManiobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.EstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableSOLMULTIPLE.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.ArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticuloNull()
            Me(Me.tableSOLMULTIPLE.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaSolicitudNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.FechaSolicitudColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaSolicitudNull()
            Me(Me.tableSOLMULTIPLE.FechaSolicitudColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioEntradaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.FolioEntradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioEntradaNull()
            Me(Me.tableSOLMULTIPLE.FolioEntradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaEntradaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.FechaEntradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaEntradaNull()
            Me(Me.tableSOLMULTIPLE.FechaEntradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.PuertoDestinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoDestinoNull()
            Me(Me.tableSOLMULTIPLE.PuertoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombrePuertoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombrePuertoDestinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombrePuertoDestinoNull()
            Me(Me.tableSOLMULTIPLE.NombrePuertoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoDescargaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.PuertoDescargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoDescargaNull()
            Me(Me.tableSOLMULTIPLE.PuertoDescargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombrePuertoDescargaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombrePuertoDescargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombrePuertoDescargaNull()
            Me(Me.tableSOLMULTIPLE.NombrePuertoDescargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuqueNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.BuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuqueNull()
            Me(Me.tableSOLMULTIPLE.BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreBuqueNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombreBuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreBuqueNull()
            Me(Me.tableSOLMULTIPLE.NombreBuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatenteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.PatenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatenteNull()
            Me(Me.tableSOLMULTIPLE.PatenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRectificadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RectificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRectificadoNull()
            Me(Me.tableSOLMULTIPLE.RectificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaRectificacionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.FechaRectificacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaRectificacionNull()
            Me(Me.tableSOLMULTIPLE.FechaRectificacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioProgramacionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.FolioProgramacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioProgramacionNull()
            Me(Me.tableSOLMULTIPLE.FolioProgramacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaProgramacionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.FechaProgramacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaProgramacionNull()
            Me(Me.tableSOLMULTIPLE.FechaProgramacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.PedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedimentoNull()
            Me(Me.tableSOLMULTIPLE.PedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegimenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RegimenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegimenNull()
            Me(Me.tableSOLMULTIPLE.RegimenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEtaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.FEtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEtaNull()
            Me(Me.tableSOLMULTIPLE.FEtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookingNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.BookingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookingNull()
            Me(Me.tableSOLMULTIPLE.BookingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVidNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.VidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVidNull()
            Me(Me.tableSOLMULTIPLE.VidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConocimientoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.ConocimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConocimientoNull()
            Me(Me.tableSOLMULTIPLE.ConocimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistroNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistroNull()
            Me(Me.tableSOLMULTIPLE.RegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNull()
            Me(Me.tableSOLMULTIPLE.ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRfcNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RfcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRfcNull()
            Me(Me.tableSOLMULTIPLE.RfcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableSOLMULTIPLE.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCiudadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.CiudadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCiudadNull()
            Me(Me.tableSOLMULTIPLE.CiudadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPNull()
            Me(Me.tableSOLMULTIPLE.CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecintoOrigenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RecintoOrigenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecintoOrigenNull()
            Me(Me.tableSOLMULTIPLE.RecintoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreRecintoOrigenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombreRecintoOrigenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreRecintoOrigenNull()
            Me(Me.tableSOLMULTIPLE.NombreRecintoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecintoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RecintoDestinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecintoDestinoNull()
            Me(Me.tableSOLMULTIPLE.RecintoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreRecintoDestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombreRecintoDestinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreRecintoDestinoNull()
            Me(Me.tableSOLMULTIPLE.NombreRecintoDestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineaTransportistaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.LineaTransportistaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineaTransportistaNull()
            Me(Me.tableSOLMULTIPLE.LineaTransportistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChoferNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.ChoferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChoferNull()
            Me(Me.tableSOLMULTIPLE.ChoferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlacasNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.PlacasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlacasNull()
            Me(Me.tableSOLMULTIPLE.PlacasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoEconomicoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NoEconomicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoEconomicoNull()
            Me(Me.tableSOLMULTIPLE.NoEconomicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoLicenciaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NoLicenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoLicenciaNull()
            Me(Me.tableSOLMULTIPLE.NoLicenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCEmpAduanalNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.DCEmpAduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCEmpAduanalNull()
            Me(Me.tableSOLMULTIPLE.DCEmpAduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEmpAduanalNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombreEmpAduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEmpAduanalNull()
            Me(Me.tableSOLMULTIPLE.NombreEmpAduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCResponsableNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RFCResponsableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCResponsableNull()
            Me(Me.tableSOLMULTIPLE.RFCResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreResponsableNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.NombreResponsableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreResponsableNull()
            Me(Me.tableSOLMULTIPLE.NombreResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE.RepresentanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepresentanteNull()
            Me(Me.tableSOLMULTIPLE.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRECTIFICACIONESRows() As RECTIFICACIONESRow()
            If (Me.Table.ChildRelations("FK_SOLMULTIPLE_RECTIFICACIONES") Is Nothing) Then
                Return New RECTIFICACIONESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SOLMULTIPLE_RECTIFICACIONES")),RECTIFICACIONESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetALMACENESRows() As ALMACENESRow()
            If (Me.Table.ChildRelations("FK_SOLMULTIPLE_ALMACENES") Is Nothing) Then
                Return New ALMACENESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SOLMULTIPLE_ALMACENES")),ALMACENESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCONTENEDORESRows() As CONTENEDORESRow()
            If (Me.Table.ChildRelations("FK_SOLMULTIPLE_CONTENEDORES") Is Nothing) Then
                Return New CONTENEDORESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SOLMULTIPLE_CONTENEDORES")),CONTENEDORESRow())
            End If
        End Function
    End Class
    
End Class
