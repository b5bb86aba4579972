Option Strict Off
Option Explicit On


Partial Public Class DS_doctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FORMATOUNICORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCredencial() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.IDCredencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDCredencial' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.IDCredencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreRazonSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreRazonSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreRazonSocial' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreRazonSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmpresaProveedora() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreEmpresaProveedoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEmpresaProveedora' de la tabla 'FORMATOUNICO' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreEmpresaProveedoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreAcuseDeRecibo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreAcuseDeReciboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreAcuseDeRecibo' de la tabla 'FORMATOUNICO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreAcuseDeReciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreResponsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreResponsable' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreRepresentanteLegal() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreRepresentanteLegalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreRepresentanteLegal' de la tabla 'FORMATOUNICO' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreRepresentanteLegalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MotivoDeActividad() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.MotivoDeActividadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MotivoDeActividad' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.MotivoDeActividadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesGenerales() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.ObservacionesGeneralesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesGenerales' de la tabla 'FORMATOUNICO' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.ObservacionesGeneralesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmaElectronica() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.FirmaElectronicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FirmaElectronica' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.FirmaElectronicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoDeBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.CodigoDeBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoDeBarras' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.CodigoDeBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableFORMATOUNICO.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaDeCreacionNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.FechaDeCreacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaDeCreacionNull()
            Me(Me.tableFORMATOUNICO.FechaDeCreacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreDeUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreDeUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreDeUsuarioNull()
            Me(Me.tableFORMATOUNICO.NombreDeUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDeSolicitudNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.TipoDeSolicitudColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDeSolicitudNull()
            Me(Me.tableFORMATOUNICO.TipoDeSolicitudColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTipoDeSolicitudNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreTipoDeSolicitudColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTipoDeSolicitudNull()
            Me(Me.tableFORMATOUNICO.NombreTipoDeSolicitudColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDeTramiteNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.TipoDeTramiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDeTramiteNull()
            Me(Me.tableFORMATOUNICO.TipoDeTramiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTipoDeTramiteNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreTipoDeTramiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTipoDeTramiteNull()
            Me(Me.tableFORMATOUNICO.NombreTipoDeTramiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDeEmpresaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.TipoDeEmpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDeEmpresaNull()
            Me(Me.tableFORMATOUNICO.TipoDeEmpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTipoDeEmpresaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreTipoDeEmpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTipoDeEmpresaNull()
            Me(Me.tableFORMATOUNICO.NombreTipoDeEmpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaDeTrabajoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.AreaDeTrabajoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaDeTrabajoNull()
            Me(Me.tableFORMATOUNICO.AreaDeTrabajoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreAreaDeTrabajoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreAreaDeTrabajoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreAreaDeTrabajoNull()
            Me(Me.tableFORMATOUNICO.NombreAreaDeTrabajoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadEntregadaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.CantidadEntregadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadEntregadaNull()
            Me(Me.tableFORMATOUNICO.CantidadEntregadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidEmpresaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NidEmpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidEmpresaNull()
            Me(Me.tableFORMATOUNICO.NidEmpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNidEmpresaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreNidEmpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNidEmpresaNull()
            Me(Me.tableFORMATOUNICO.NombreNidEmpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaDeEntregaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.FechaDeEntregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaDeEntregaNull()
            Me(Me.tableFORMATOUNICO.FechaDeEntregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaDeActualizacionNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.FechaDeActualizacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaDeActualizacionNull()
            Me(Me.tableFORMATOUNICO.FechaDeActualizacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicioDeVigenciaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.FechaInicioDeVigenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicioDeVigenciaNull()
            Me(Me.tableFORMATOUNICO.FechaInicioDeVigenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinDeVigenciaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.FechaFinDeVigenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinDeVigenciaNull()
            Me(Me.tableFORMATOUNICO.FechaFinDeVigenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntregaCredencialNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.EntregaCredencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntregaCredencialNull()
            Me(Me.tableFORMATOUNICO.EntregaCredencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatenteNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.PatenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatenteNull()
            Me(Me.tableFORMATOUNICO.PatenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreAgenteAduanalNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreAgenteAduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreAgenteAduanalNull()
            Me(Me.tableFORMATOUNICO.NombreAgenteAduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreAreaEspecificaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreAreaEspecificaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreAreaEspecificaNull()
            Me(Me.tableFORMATOUNICO.NombreAreaEspecificaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDCredencialNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.IDCredencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDCredencialNull()
            Me(Me.tableFORMATOUNICO.IDCredencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreRazonSocialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreRazonSocialNull()
            Me(Me.tableFORMATOUNICO.NombreRazonSocialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEmpresaProveedoraNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreEmpresaProveedoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEmpresaProveedoraNull()
            Me(Me.tableFORMATOUNICO.NombreEmpresaProveedoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreAcuseDeReciboNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreAcuseDeReciboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreAcuseDeReciboNull()
            Me(Me.tableFORMATOUNICO.NombreAcuseDeReciboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreResponsableNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreResponsableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreResponsableNull()
            Me(Me.tableFORMATOUNICO.NombreResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreRepresentanteLegalNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.NombreRepresentanteLegalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreRepresentanteLegalNull()
            Me(Me.tableFORMATOUNICO.NombreRepresentanteLegalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotivoDeActividadNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.MotivoDeActividadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotivoDeActividadNull()
            Me(Me.tableFORMATOUNICO.MotivoDeActividadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesGeneralesNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.ObservacionesGeneralesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesGeneralesNull()
            Me(Me.tableFORMATOUNICO.ObservacionesGeneralesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmaElectronicaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.FirmaElectronicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmaElectronicaNull()
            Me(Me.tableFORMATOUNICO.FirmaElectronicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoDeBarrasNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO.CodigoDeBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoDeBarrasNull()
            Me(Me.tableFORMATOUNICO.CodigoDeBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORMATOUNICO_VEHICULOSRows() As FORMATOUNICO_VEHICULOSRow()
            If (Me.Table.ChildRelations("FK_FORMATOUNICO_FORMATOUNICO_VEHICULOS") Is Nothing) Then
                Return New FORMATOUNICO_VEHICULOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FORMATOUNICO_FORMATOUNICO_VEHICULOS")),FORMATOUNICO_VEHICULOSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORMATOUNICO_PERSONALRows() As FORMATOUNICO_PERSONALRow()
            If (Me.Table.ChildRelations("FK_FORMATOUNICO_FORMATOUNICO_PERSONAL") Is Nothing) Then
                Return New FORMATOUNICO_PERSONALRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FORMATOUNICO_FORMATOUNICO_PERSONAL")),FORMATOUNICO_PERSONALRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORMATOUNICO_ARCHIVORows() As FORMATOUNICO_ARCHIVORow()
            If (Me.Table.ChildRelations("FORMATOUNICO_FORMATOUNICO_ARCHIVOS") Is Nothing) Then
                Return New FORMATOUNICO_ARCHIVORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FORMATOUNICO_FORMATOUNICO_ARCHIVOS")),FORMATOUNICO_ARCHIVORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICO_PERSONALRow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICO_PERSONAL As FORMATOUNICO_PERSONALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICO_PERSONAL = CType(Me.Table,FORMATOUNICO_PERSONALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.PtdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPersonal() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.TipoPersonalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoPersonal' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.TipoPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoPersonal() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.NombreTipoPersonalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTipoPersonal' de la tabla 'FORMATOUNICO_PERSONAL' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.NombreTipoPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoAcceso() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.TipoAccesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoAcceso' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.TipoAccesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoAcceso() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.NombreTipoAccesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTipoAcceso' de la tabla 'FORMATOUNICO_PERSONAL' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.NombreTipoAccesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nss() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.NssColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nss' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.NssColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
