Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARCHIVOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetARCHIVONull()
            Me(Me.tableARCHIVOS.ARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOMBRENull()
            Me(Me.tableARCHIVOS.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableARCHIVOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLONGITUDNull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.LONGITUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLONGITUDNull()
            Me(Me.tableARCHIVOS.LONGITUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCONSTANCIAEXPEDIENTENull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCONSTANCIAEXPEDIENTENull()
            Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTRANSPORTENull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.TRANSPORTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTRANSPORTENull()
            Me(Me.tableARCHIVOS.TRANSPORTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPREALTANull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.PREALTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPREALTANull()
            Me(Me.tableARCHIVOS.PREALTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLOCALNull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.LOCALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLOCALNull()
            Me(Me.tableARCHIVOS.LOCALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ADUANAMULTIPLE_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableADUANAMULTIPLE_IMPRESION As ADUANAMULTIPLE_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADUANAMULTIPLE_IMPRESION = CType(Me.Table, ADUANAMULTIPLE_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'ADUANAMULTIPLE_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FECHA_CREACION() As Date
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_CREACIONColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_CREACION' de la tabla 'ADUANAMULTIPLE_IMPRESION'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_CREACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EMISOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.EMISORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMISOR' de la tabla 'ADUANAMULTIPLE_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.EMISORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIPO_MOVIMIENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_MOVIMIENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MOVIMIENTO' de la tabla 'ADUANAMULTIPLE_IMPRESION'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_MOVIMIENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property REFERENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REFERENCIA' de la tabla 'ADUANAMULTIPLE_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property REFERENCIA_ADUANA() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIA_ADUANAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REFERENCIA_ADUANA' de la tabla 'ADUANAMULTIPLE_IMPRESIO"& _ 
                            "N' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIA_ADUANAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOCUMENTO_REFERENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.DOCUMENTO_REFERENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DOCUMENTO_REFERENCIA' de la tabla 'ADUANAMULTIPLE_IMPRE"& _ 
                            "SION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.DOCUMENTO_REFERENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EMPRESA_DESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.EMPRESA_DESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMPRESA_DESTINO' de la tabla 'ADUANAMULTIPLE_IMPRESION'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.EMPRESA_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FECHA_INICIO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_INICIOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_INICIO' de la tabla 'ADUANAMULTIPLE_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_INICIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FECHA_FIN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_FINColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_FIN' de la tabla 'ADUANAMULTIPLE_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_FINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FIRMA_DOCUMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.FIRMA_DOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FIRMA_DOCUMENTO' de la tabla 'ADUANAMULTIPLE_IMPRESION'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.FIRMA_DOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIPO_DE_DOCUMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_DE_DOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_DE_DOCUMENTO' de la tabla 'ADUANAMULTIPLE_IMPRESION"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_DE_DOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'ADUANAMULTIPLE_IMPRESION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDDOCUMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.IDDOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDDOCUMENTO' de la tabla 'ADUANAMULTIPLE_IMPRESION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.IDDOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMAGEN() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableADUANAMULTIPLE_IMPRESION.IMAGENColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMAGEN' de la tabla 'ADUANAMULTIPLE_IMPRESION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableADUANAMULTIPLE_IMPRESION.IMAGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCODIGONull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFECHA_CREACIONNull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_CREACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFECHA_CREACIONNull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_CREACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEMISORNull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.EMISORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEMISORNull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.EMISORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTIPO_MOVIMIENTONull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_MOVIMIENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTIPO_MOVIMIENTONull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_MOVIMIENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsREFERENCIANull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetREFERENCIANull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsREFERENCIA_ADUANANull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIA_ADUANAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetREFERENCIA_ADUANANull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.REFERENCIA_ADUANAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOCUMENTO_REFERENCIANull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.DOCUMENTO_REFERENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOCUMENTO_REFERENCIANull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.DOCUMENTO_REFERENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEMPRESA_DESTINONull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.EMPRESA_DESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEMPRESA_DESTINONull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.EMPRESA_DESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFECHA_INICIONull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_INICIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFECHA_INICIONull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_INICIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFECHA_FINNull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_FINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFECHA_FINNull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.FECHA_FINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFIRMA_DOCUMENTONull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.FIRMA_DOCUMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFIRMA_DOCUMENTONull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.FIRMA_DOCUMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTIPO_DE_DOCUMENTONull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_DE_DOCUMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTIPO_DE_DOCUMENTONull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.TIPO_DE_DOCUMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDDOCUMENTONull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.IDDOCUMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDDOCUMENTONull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.IDDOCUMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIMAGENNull() As Boolean
            Return Me.IsNull(Me.tableADUANAMULTIPLE_IMPRESION.IMAGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIMAGENNull()
            Me(Me.tableADUANAMULTIPLE_IMPRESION.IMAGENColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SOLUSUARIOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLUSUARIOS As SOLUSUARIOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLUSUARIOS = CType(Me.Table, SOLUSUARIOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nidempresa() As String
            Get
                Return CType(Me(Me.tableSOLUSUARIOS.nidempresaColumn),String)
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.nidempresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nidusuario() As String
            Get
                Return CType(Me(Me.tableSOLUSUARIOS.nidusuarioColumn),String)
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.nidusuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property apellidoPat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.apellidoPatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'apellidoPat' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.apellidoPatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property apellidoMat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.apellidoMatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'apellidoMat' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.apellidoMatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property usuario() As String
            Get
                Return CType(Me(Me.tableSOLUSUARIOS.usuarioColumn),String)
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'password' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'email' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cargo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.cargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cargo' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telefono' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.telefonoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
