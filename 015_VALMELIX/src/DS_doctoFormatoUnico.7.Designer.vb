Partial Public Class DS_doctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FORMATOUNICO_PERSONALRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaDeNacimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.FechaDeNacimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaDeNacimiento' de la tabla 'FORMATOUNICO_PERSONAL' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.FechaDeNacimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rfc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.RfcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Rfc' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.RfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curp() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.CurpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Curp' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.CurpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoPaterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.ApellidoPaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoPaterno' de la tabla 'FORMATOUNICO_PERSONAL' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.ApellidoPaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoMaterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.ApellidoMaternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoMaterno' de la tabla 'FORMATOUNICO_PERSONAL' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.ApellidoMaternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCredencial() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL.IDCredencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDCredencial' de la tabla 'FORMATOUNICO_PERSONAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL.IDCredencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMATOUNICORow() As FORMATOUNICORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FORMATOUNICO_FORMATOUNICO_PERSONAL")),FORMATOUNICORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FORMATOUNICO_FORMATOUNICO_PERSONAL"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.PtdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.PtdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoPersonalNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.TipoPersonalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoPersonalNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.TipoPersonalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTipoPersonalNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.NombreTipoPersonalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTipoPersonalNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.NombreTipoPersonalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoAccesoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.TipoAccesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoAccesoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.TipoAccesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTipoAccesoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.NombreTipoAccesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTipoAccesoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.NombreTipoAccesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNssNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.NssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNssNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.NssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaDeNacimientoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.FechaDeNacimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaDeNacimientoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.FechaDeNacimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRfcNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.RfcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRfcNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.RfcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurpNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.CurpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurpNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.CurpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoPaternoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.ApellidoPaternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoPaternoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.ApellidoPaternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoMaternoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.ApellidoMaternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoMaternoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.ApellidoMaternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDCredencialNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL.IDCredencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDCredencialNull()
            Me(Me.tableFORMATOUNICO_PERSONAL.IDCredencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORMATOUNICO_PERSONAL_ARCHIVORows() As FORMATOUNICO_PERSONAL_ARCHIVORow()
            If (Me.Table.ChildRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO") Is Nothing) Then
                Return New FORMATOUNICO_PERSONAL_ARCHIVORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO")),FORMATOUNICO_PERSONAL_ARCHIVORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICO_VEHICULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICO_VEHICULOS As FORMATOUNICO_VEHICULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICO_VEHICULOS = CType(Me.Table,FORMATOUNICO_VEHICULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.PtdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marca' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreMarca() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.NombreMarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreMarca' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.NombreMarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreModelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.NombreModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreModelo' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.NombreModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vin() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.VinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vin' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.VinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaVigenciaDePoliza() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.FechaVigenciaDePolizaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaVigenciaDePoliza' de la tabla 'FORMATOUNICO_VEHICULOS' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.FechaVigenciaDePolizaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poliza() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.PolizaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poliza' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.PolizaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.PlacaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Placa' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.PlacaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Color' de la tabla 'FORMATOUNICO_VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULOS.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'FORMATOUNICO_VEHICULOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULOS.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMATOUNICORow() As FORMATOUNICORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FORMATOUNICO_FORMATOUNICO_VEHICULOS")),FORMATOUNICORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FORMATOUNICO_FORMATOUNICO_VEHICULOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.PtdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.PtdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.MarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcaNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.MarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreMarcaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.NombreMarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreMarcaNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.NombreMarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreModeloNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.NombreModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreModeloNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.NombreModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVinNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.VinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVinNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.VinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaVigenciaDePolizaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.FechaVigenciaDePolizaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaVigenciaDePolizaNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.FechaVigenciaDePolizaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolizaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.PolizaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolizaNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.PolizaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlacaNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.PlacaColumn)
        End Function
        
    End Class
    
End Class
