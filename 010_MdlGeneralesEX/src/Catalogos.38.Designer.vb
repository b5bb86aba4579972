Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class Catalogos
    Inherits DataSet
    
    Partial Public Class BUQUESPROGRAMADOSRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.FATRAQUEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FATRAQUE' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.FATRAQUEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.HATRAQUEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'HATRAQUE' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.HATRAQUEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.NIDMUELLEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'NIDMUELLE' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.NIDMUELLEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.VIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableBUQUESPROGRAMADOS.VIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.BUQUEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableBUQUESPROGRAMADOS.BUQUEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.NOMBUQUEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBUQUENull()
            Me(Me.tableBUQUESPROGRAMADOS.NOMBUQUEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.FETAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETANull()
            Me(Me.tableBUQUESPROGRAMADOS.FETAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.HETAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETANull()
            Me(Me.tableBUQUESPROGRAMADOS.HETAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.PAISBUQUEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISBUQUENull()
            Me(Me.tableBUQUESPROGRAMADOS.PAISBUQUEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGISTRONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.REGISTROColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGISTRONull()
            Me(Me.tableBUQUESPROGRAMADOS.REGISTROColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.ESLORAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableBUQUESPROGRAMADOS.ESLORAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.CALADOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableBUQUESPROGRAMADOS.CALADOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.MUELLEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableBUQUESPROGRAMADOS.MUELLEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.DCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCNull()
            Me(Me.tableBUQUESPROGRAMADOS.DCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.DESCRIPCARGAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGANull()
            Me(Me.tableBUQUESPROGRAMADOS.DESCRIPCARGAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.TONELADASColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableBUQUESPROGRAMADOS.TONELADASColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORIGENDESTINONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.ORIGENDESTINOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORIGENDESTINONull()
            Me(Me.tableBUQUESPROGRAMADOS.ORIGENDESTINOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.NOMMANIOBRISTAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMANIOBRISTANull()
            Me(Me.tableBUQUESPROGRAMADOS.NOMMANIOBRISTAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.NAVIERAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableBUQUESPROGRAMADOS.NAVIERAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.NOMNAVIERAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMNAVIERANull()
            Me(Me.tableBUQUESPROGRAMADOS.NOMNAVIERAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.FFONDEOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFONDEONull()
            Me(Me.tableBUQUESPROGRAMADOS.FFONDEOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.HFONDEOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHFONDEONull()
            Me(Me.tableBUQUESPROGRAMADOS.HFONDEOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETFNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.FETFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETFNull()
            Me(Me.tableBUQUESPROGRAMADOS.FETFColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETFNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.HETFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETFNull()
            Me(Me.tableBUQUESPROGRAMADOS.HETFColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.FATRAQUEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATRAQUENull()
            Me(Me.tableBUQUESPROGRAMADOS.FATRAQUEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.HATRAQUEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHATRAQUENull()
            Me(Me.tableBUQUESPROGRAMADOS.HATRAQUEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDMUELLENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOS.NIDMUELLEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDMUELLENull()
            Me(Me.tableBUQUESPROGRAMADOS.NIDMUELLEColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CONDUCTORESRow
        Inherits DataRow
        
        Private tableCONDUCTORES As CONDUCTORESDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONDUCTORES = CType(Me.Table,CONDUCTORESDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONDUCTOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.NIDCONDUCTORColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'NIDCONDUCTOR' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.NIDCONDUCTORColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.NOMBREColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.NOMBREColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APELLIDOPAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.APELLIDOPATColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'APELLIDOPAT' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.APELLIDOPATColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APELLIDOMAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.APELLIDOMATColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'APELLIDOMAT' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.APELLIDOMATColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.LICENCIAColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'LICENCIA' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.LICENCIAColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.CALLEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'CALLE' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.CALLEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FNACIMIENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.FNACIMIENTOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FNACIMIENTO' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.FNACIMIENTOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.NUMEXTColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'NUMEXT' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.NUMEXTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMINT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.NUMINTColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'NUMINT' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.NUMINTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLONIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.COLONIAColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'COLONIA' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.COLONIAColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.CPColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'CP' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.CPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIUDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.CIUDADColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'CIUDAD' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.CIUDADColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.ESTADOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ESTADO' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.ESTADOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.NIDEMPRESAColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDENTIFICADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.IDENTIFICADORColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'IDENTIFICADOR' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.IDENTIFICADORColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_EMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTORES.NOMBRE_EMPRESAColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'NOMBRE_EMPRESA' de la tabla 'CONDUCTORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTORES.NOMBRE_EMPRESAColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCONDUCTORNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.NIDCONDUCTORColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCONDUCTORNull()
            Me(Me.tableCONDUCTORES.NIDCONDUCTORColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.NOMBREColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableCONDUCTORES.NOMBREColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPELLIDOPATNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.APELLIDOPATColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPELLIDOPATNull()
            Me(Me.tableCONDUCTORES.APELLIDOPATColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPELLIDOMATNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.APELLIDOMATColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPELLIDOMATNull()
            Me(Me.tableCONDUCTORES.APELLIDOMATColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICENCIANull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.LICENCIAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICENCIANull()
            Me(Me.tableCONDUCTORES.LICENCIAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALLENull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.CALLEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALLENull()
            Me(Me.tableCONDUCTORES.CALLEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFNACIMIENTONull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.FNACIMIENTOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFNACIMIENTONull()
            Me(Me.tableCONDUCTORES.FNACIMIENTOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMEXTNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.NUMEXTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMEXTNull()
            Me(Me.tableCONDUCTORES.NUMEXTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMINTNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.NUMINTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMINTNull()
            Me(Me.tableCONDUCTORES.NUMINTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLONIANull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.COLONIAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLONIANull()
            Me(Me.tableCONDUCTORES.COLONIAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.CPColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPNull()
            Me(Me.tableCONDUCTORES.CPColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIUDADNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.CIUDADColumn)
        End Function
        
    End Class
    
End Class
