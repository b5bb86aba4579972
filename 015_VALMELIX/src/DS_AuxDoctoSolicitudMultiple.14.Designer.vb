Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLEVEHICULO_DUPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidPadreNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.NidPadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidPadreNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.NidPadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.PtdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.PtdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioDepositoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.FolioDepositoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioDepositoNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.FolioDepositoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuqueNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.BuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuqueNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVinNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.VinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVinNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.VinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.MarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcaNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.MarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO_DUP.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSOLMULTIPLEVEHICULO_DUP.PesoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SOLMULTIPLE_FRECUENTERow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLE_FRECUENTE As SOLMULTIPLE_FRECUENTEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLE_FRECUENTE = CType(Me.Table,SOLMULTIPLE_FRECUENTEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoManiobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.TipoManiobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoManiobra' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.TipoManiobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Articulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.ArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Articulo' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.ArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoDestino' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombrePuertoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombrePuertoDestino' de la tabla 'SOLMULTIPLE_FRECUENTE' e"& _
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoDescarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDescargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoDescarga' de la tabla 'SOLMULTIPLE_FRECUENTE' es DB"& _
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.PuertoDescargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombrePuertoDescarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDescargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombrePuertoDescarga' de la tabla 'SOLMULTIPLE_FRECUENTE' "& _
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NombrePuertoDescargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Buque' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreBuque() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreBuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreBuque' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreBuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.PatenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Patente' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.PatenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.PedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pedimento' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.PedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Regimen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.RegimenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Regimen' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.RegimenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Booking() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.BookingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Booking' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.BookingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.VidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vid' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.VidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.ConocimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Conocimiento' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registro() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.RegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Registro' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rfc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.RfcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Rfc' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.RfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull"& _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.CiudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ciudad' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.CiudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CP' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecintoOrigen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.RecintoOrigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecintoOrigen' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.RecintoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreRecintoOrigen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoOrigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreRecintoOrigen' de la tabla 'SOLMULTIPLE_FRECUENTE' es"& _
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecintoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.RecintoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecintoDestino' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.RecintoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreRecintoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreRecintoDestino' de la tabla 'SOLMULTIPLE_FRECUENTE' e"& _
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreRecintoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineaTransportista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.LineaTransportistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LineaTransportista' de la tabla 'SOLMULTIPLE_FRECUENTE' e"& _
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.LineaTransportistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chofer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.ChoferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Chofer' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.ChoferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.PlacasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Placas' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.PlacasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoEconomico() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NoEconomicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoEconomico' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull"& _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NoEconomicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoLicencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NoLicenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoLicencia' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNull"& _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NoLicenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCEmpAduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.DCEmpAduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DCEmpAduanal' de la tabla 'SOLMULTIPLE_FRECUENTE' es DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.DCEmpAduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmpAduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreEmpAduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEmpAduanal' de la tabla 'SOLMULTIPLE_FRECUENTE' es D"& _
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_FRECUENTE.NombreEmpAduanalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
