Partial Public Class DS_doctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FORMATOUNICO_VEHICULOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlacaNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.PlacaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULOS.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableFORMATOUNICO_VEHICULOS.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORMATOUNICO_VEHICULO_ARCHIVORows() As FORMATOUNICO_VEHICULO_ARCHIVORow()
            If (Me.Table.ChildRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO") Is Nothing) Then
                Return New FORMATOUNICO_VEHICULO_ARCHIVORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO")),FORMATOUNICO_VEHICULO_ARCHIVORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICO_PERSONAL_ARCHIVORow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICO_PERSONAL_ARCHIVO As FORMATOUNICO_PERSONAL_ARCHIVODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICO_PERSONAL_ARCHIVO = CType(Me.Table,FORMATOUNICO_PERSONAL_ARCHIVODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersonalPtda() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.PersonalPtdaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.PersonalPtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nid() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NidColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'FORMATOUNICO_PERSONAL_ARCHIVO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeArchivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.TipoDeArchivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDeArchivo' de la tabla 'FORMATOUNICO_PERSONAL_ARCHIVO' es" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.TipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoDeArchivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreTipoDeArchivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTipoDeArchivo' de la tabla 'FORMATOUNICO_PERSONAL_ARCHIV"& _ 
                            "O' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreTipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Archivo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.ArchivoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Archivo' de la tabla 'FORMATOUNICO_PERSONAL_ARCHIVO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.ArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMATOUNICO_PERSONALRowParent() As FORMATOUNICO_PERSONALRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO")),FORMATOUNICO_PERSONALRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDeArchivoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.TipoDeArchivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDeArchivoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.TipoDeArchivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTipoDeArchivoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreTipoDeArchivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTipoDeArchivoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.NombreTipoDeArchivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArchivoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.ArchivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArchivoNull()
            Me(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.ArchivoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICO_VEHICULO_ARCHIVORow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICO_VEHICULO_ARCHIVO As FORMATOUNICO_VEHICULO_ARCHIVODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICO_VEHICULO_ARCHIVO = CType(Me.Table,FORMATOUNICO_VEHICULO_ARCHIVODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VehiculoPtda() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.VehiculoPtdaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.VehiculoPtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nid() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NidColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'FORMATOUNICO_VEHICULO_ARCHIVO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeArchivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.TipoDeArchivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDeArchivo' de la tabla 'FORMATOUNICO_VEHICULO_ARCHIVO' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.TipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoDeArchivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreTipoDeArchivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTipoDeArchivo' de la tabla 'FORMATOUNICO_VEHICULO_ARCH"& _ 
                            "IVO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreTipoDeArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Archivo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.ArchivoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Archivo' de la tabla 'FORMATOUNICO_VEHICULO_ARCHIVO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.ArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMATOUNICO_VEHICULOSRowParent() As FORMATOUNICO_VEHICULOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO")),FORMATOUNICO_VEHICULOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDeArchivoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.TipoDeArchivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDeArchivoNull()
            Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.TipoDeArchivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTipoDeArchivoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreTipoDeArchivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTipoDeArchivoNull()
            Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.NombreTipoDeArchivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArchivoNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.ArchivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArchivoNull()
            Me(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.ArchivoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORMATOUNICO_ARCHIVORow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICO_ARCHIVO As FORMATOUNICO_ARCHIVODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICO_ARCHIVO = CType(Me.Table,FORMATOUNICO_ARCHIVODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_ARCHIVO.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_ARCHIVO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_ARCHIVO.PtdaColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_ARCHIVO.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nid() As String
            Get
                Return CType(Me(Me.tableFORMATOUNICO_ARCHIVO.NidColumn),String)
            End Get
            Set
                Me(Me.tableFORMATOUNICO_ARCHIVO.NidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO_ARCHIVO.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'FORMATOUNICO_ARCHIVO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO_ARCHIVO.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMATOUNICORow() As FORMATOUNICORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FORMATOUNICO_FORMATOUNICO_ARCHIVOS")),FORMATOUNICORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FORMATOUNICO_FORMATOUNICO_ARCHIVOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableFORMATOUNICO_ARCHIVO.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableFORMATOUNICO_ARCHIVO.NombreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FORMATOUNICORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FORMATOUNICORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FORMATOUNICORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FORMATOUNICORow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FORMATOUNICO_PERSONALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FORMATOUNICO_PERSONALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FORMATOUNICO_PERSONALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FORMATOUNICO_PERSONALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FORMATOUNICO_VEHICULOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FORMATOUNICO_VEHICULOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FORMATOUNICO_VEHICULOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FORMATOUNICO_VEHICULOSRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FORMATOUNICO_PERSONAL_ARCHIVORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FORMATOUNICO_PERSONAL_ARCHIVORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FORMATOUNICO_PERSONAL_ARCHIVORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FORMATOUNICO_PERSONAL_ARCHIVORow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FORMATOUNICO_VEHICULO_ARCHIVORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FORMATOUNICO_VEHICULO_ARCHIVORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FORMATOUNICO_VEHICULO_ARCHIVORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FORMATOUNICO_VEHICULO_ARCHIVORow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FORMATOUNICO_ARCHIVORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FORMATOUNICO_ARCHIVORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FORMATOUNICO_ARCHIVORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FORMATOUNICO_ARCHIVORow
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
    
    Public Delegate Sub FORMATOUNICORowChangeEventHandler(ByVal sender As Object, ByVal e As FORMATOUNICORowChangeEvent)
    
    Public Delegate Sub FORMATOUNICO_ARCHIVORowChangeEventHandler(ByVal sender As Object, ByVal e As FORMATOUNICO_ARCHIVORowChangeEvent)
    
    Public Delegate Sub FORMATOUNICO_PERSONALRowChangeEventHandler(ByVal sender As Object, ByVal e As FORMATOUNICO_PERSONALRowChangeEvent)
    
    Public Delegate Sub FORMATOUNICO_PERSONAL_ARCHIVORowChangeEventHandler(ByVal sender As Object, ByVal e As FORMATOUNICO_PERSONAL_ARCHIVORowChangeEvent)
    
    Public Delegate Sub FORMATOUNICO_VEHICULOSRowChangeEventHandler(ByVal sender As Object, ByVal e As FORMATOUNICO_VEHICULOSRowChangeEvent)
    
    Public Delegate Sub FORMATOUNICO_VEHICULO_ARCHIVORowChangeEventHandler(ByVal sender As Object, ByVal e As FORMATOUNICO_VEHICULO_ARCHIVORowChangeEvent)
End Class
