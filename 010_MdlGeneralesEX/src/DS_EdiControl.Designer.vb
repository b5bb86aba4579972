Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DS_EdiControl
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPEXPEMISORRECEPTORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_FECHA_ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_FECHA_ETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGIMEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIMEN_IMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGIMEN_IMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_PUERTO_DESCARGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_PUERTO_DESCARGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_DESTINO_FINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_DESTINO_FINAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SELLODIGITALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSELLODIGITAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FOLIO_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_INGRESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHA_EMISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_EMISION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANT_CLASEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANT_CLASE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTENIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTENIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART34_PEDIMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART34_PEDIMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGENCIA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IMPEXPEMISORRECEPTORRow
            Get
                Return CType(Me.Rows(index),IMPEXPEMISORRECEPTORRow)
            End Get
        End Property
        
        Public Event IMPEXPEMISORRECEPTORRowChanging As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        Public Event IMPEXPEMISORRECEPTORRowChanged As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        Public Event IMPEXPEMISORRECEPTORRowDeleting As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        Public Event IMPEXPEMISORRECEPTORRowDeleted As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIMPEXPEMISORRECEPTORRow(ByVal row As IMPEXPEMISORRECEPTORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIMPEXPEMISORRECEPTORRow( _
                    ByVal IMP_BUQUE As String,  _
                    ByVal IMP_CONOCIMIENTO_MARITIMO As String,  _
                    ByVal IMP_PUERTO_ORIGEN As String,  _
                    ByVal IMP_PAIS_ORIGEN As String,  _
                    ByVal IMPORTADOR As String,  _
                    ByVal IMP_DIRECCION As String,  _
                    ByVal IMP_CIUDAD As String,  _
                    ByVal IMP_RFC As String,  _
                    ByVal IMP_REG As String,  _
                    ByVal IMP_VIAJE As String,  _
                    ByVal EXP_BUQUE As String,  _
                    ByVal EXP_NOBOOKING As String,  _
                    ByVal EXP_PUERTO_DESTINO As String,  _
                    ByVal EXPORTADOR As String,  _
                    ByVal EXP_DIRECCION As String,  _
                    ByVal EXP_CIUDAD As String,  _
                    ByVal EXP_RFC As String,  _
                    ByVal EXP_FECHA_ETA As String,  _
                    ByVal EXP_REG As String,  _
                    ByVal EXP_VIAJE As String,  _
                    ByVal ER_DESDE_REC_FISCA As String,  _
                    ByVal ER_HASTA_REC_FISCA As String,  _
                    ByVal NOMBRE_AUTORIZA As String,  _
                    ByVal AA_NOMBRE As String,  _
                    ByVal PATENTE As String,  _
                    ByVal AA_RFC As String,  _
                    ByVal AA_REPRESENTANTE_LEGAL As String,  _
                    ByVal ALMACEN As String,  _
                    ByVal TRAMO As String,  _
                    ByVal FILA As String,  _
                    ByVal COLUMNA As String,  _
                    ByVal NIVEL As String,  _
                    ByVal RECIBI_APIVER As String,  _
                    ByVal ENTREGUE_AADUANAL As String,  _
                    ByVal DATOS_VEHICULO As String,  _
                    ByVal LINEA_TRANSPORTISTA As String,  _
                    ByVal NOMBRE_CHOFER As String,  _
                    ByVal PLACAS As String,  _
                    ByVal NO_ECONOMICO As String,  _
                    ByVal NO_LICENCIA As String,  _
                    ByVal EXP_PAIS_DESTINO As String,  _
                    ByVal EXP_CP As String,  _
                    ByVal IMP_CP As String,  _
                    ByVal FECHA_SOLICITUD As String,  _
                    ByVal PEDIMENTO23 As String,  _
                    ByVal PEDIMENTO34 As String,  _
                    ByVal IMP_FECHA_ETA As String,  _
                    ByVal REGIMEN As String,  _
                    ByVal REGIMEN_IMPO As String,  _
                    ByVal EXP_PUERTO_DESCARGA As String,  _
                    ByVal EXP_DESTINO_FINAL As String,  _
                    ByVal SELLODIGITAL As String,  _
                    ByVal IMPOR As String,  _
                    ByVal EXPOR As String,  _
                    ByVal FOLIO_INGRESO As String,  _
                    ByVal FECHA_EMISION As String,  _
                    ByVal ART23 As String,  _
                    ByVal ART15 As String,  _
                    ByVal ART34 As String,  _
                    ByVal ART10 As String,  _
                    ByVal CANT_CLASE As String,  _
                    ByVal CONTENIDO As String,  _
                    ByVal ART34_PEDIMENTO As String,  _
                    ByVal AGENCIA As String) As IMPEXPEMISORRECEPTORRow
            Dim rowIMPEXPEMISORRECEPTORRow As IMPEXPEMISORRECEPTORRow = CType(Me.NewRow,IMPEXPEMISORRECEPTORRow)
            Dim columnValuesArray() As Object = New Object() {IMP_BUQUE, IMP_CONOCIMIENTO_MARITIMO, IMP_PUERTO_ORIGEN, IMP_PAIS_ORIGEN, IMPORTADOR, IMP_DIRECCION, IMP_CIUDAD, IMP_RFC, IMP_REG, IMP_VIAJE, EXP_BUQUE, EXP_NOBOOKING, EXP_PUERTO_DESTINO, EXPORTADOR, EXP_DIRECCION, EXP_CIUDAD, EXP_RFC, EXP_FECHA_ETA, EXP_REG, EXP_VIAJE, ER_DESDE_REC_FISCA, ER_HASTA_REC_FISCA, NOMBRE_AUTORIZA, AA_NOMBRE, PATENTE, AA_RFC, AA_REPRESENTANTE_LEGAL, ALMACEN, TRAMO, FILA, COLUMNA, NIVEL, RECIBI_APIVER, ENTREGUE_AADUANAL, DATOS_VEHICULO, LINEA_TRANSPORTISTA, NOMBRE_CHOFER, PLACAS, NO_ECONOMICO, NO_LICENCIA, EXP_PAIS_DESTINO, EXP_CP, IMP_CP, FECHA_SOLICITUD, PEDIMENTO23, PEDIMENTO34, IMP_FECHA_ETA, REGIMEN, REGIMEN_IMPO, EXP_PUERTO_DESCARGA, EXP_DESTINO_FINAL, SELLODIGITAL, IMPOR, EXPOR, FOLIO_INGRESO, FECHA_EMISION, ART23, ART15, ART34, ART10, CANT_CLASE, CONTENIDO, ART34_PEDIMENTO, AGENCIA}
            rowIMPEXPEMISORRECEPTORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIMPEXPEMISORRECEPTORRow)
            Return rowIMPEXPEMISORRECEPTORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IMPEXPEMISORRECEPTORDataTable = CType(MyBase.Clone,IMPEXPEMISORRECEPTORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IMPEXPEMISORRECEPTORDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIMP_BUQUE = MyBase.Columns("IMP_BUQUE")
            Me.columnIMP_CONOCIMIENTO_MARITIMO = MyBase.Columns("IMP_CONOCIMIENTO_MARITIMO")
            Me.columnIMP_PUERTO_ORIGEN = MyBase.Columns("IMP_PUERTO_ORIGEN")
            Me.columnIMP_PAIS_ORIGEN = MyBase.Columns("IMP_PAIS_ORIGEN")
            Me.columnIMPORTADOR = MyBase.Columns("IMPORTADOR")
            Me.columnIMP_DIRECCION = MyBase.Columns("IMP_DIRECCION")
            Me.columnIMP_CIUDAD = MyBase.Columns("IMP_CIUDAD")
            Me.columnIMP_RFC = MyBase.Columns("IMP_RFC")
            Me.columnIMP_REG = MyBase.Columns("IMP_REG")
            Me.columnIMP_VIAJE = MyBase.Columns("IMP_VIAJE")
            Me.columnEXP_BUQUE = MyBase.Columns("EXP_BUQUE")
            Me.columnEXP_NOBOOKING = MyBase.Columns("EXP_NOBOOKING")
            Me.columnEXP_PUERTO_DESTINO = MyBase.Columns("EXP_PUERTO_DESTINO")
            Me.columnEXPORTADOR = MyBase.Columns("EXPORTADOR")
            Me.columnEXP_DIRECCION = MyBase.Columns("EXP_DIRECCION")
            Me.columnEXP_CIUDAD = MyBase.Columns("EXP_CIUDAD")
            Me.columnEXP_RFC = MyBase.Columns("EXP_RFC")
            Me.columnEXP_FECHA_ETA = MyBase.Columns("EXP_FECHA_ETA")
            Me.columnEXP_REG = MyBase.Columns("EXP_REG")
            Me.columnEXP_VIAJE = MyBase.Columns("EXP_VIAJE")
            Me.columnER_DESDE_REC_FISCA = MyBase.Columns("ER_DESDE_REC_FISCA")
            Me.columnER_HASTA_REC_FISCA = MyBase.Columns("ER_HASTA_REC_FISCA")
            Me.columnNOMBRE_AUTORIZA = MyBase.Columns("NOMBRE_AUTORIZA")
            Me.columnAA_NOMBRE = MyBase.Columns("AA_NOMBRE")
            Me.columnPATENTE = MyBase.Columns("PATENTE")
            Me.columnAA_RFC = MyBase.Columns("AA_RFC")
            Me.columnAA_REPRESENTANTE_LEGAL = MyBase.Columns("AA_REPRESENTANTE_LEGAL")
            Me.columnALMACEN = MyBase.Columns("ALMACEN")
            Me.columnTRAMO = MyBase.Columns("TRAMO")
            Me.columnFILA = MyBase.Columns("FILA")
            Me.columnCOLUMNA = MyBase.Columns("COLUMNA")
            Me.columnNIVEL = MyBase.Columns("NIVEL")
            Me.columnRECIBI_APIVER = MyBase.Columns("RECIBI_APIVER")
            Me.columnENTREGUE_AADUANAL = MyBase.Columns("ENTREGUE_AADUANAL")
            Me.columnDATOS_VEHICULO = MyBase.Columns("DATOS_VEHICULO")
            Me.columnLINEA_TRANSPORTISTA = MyBase.Columns("LINEA_TRANSPORTISTA")
            Me.columnNOMBRE_CHOFER = MyBase.Columns("NOMBRE_CHOFER")
            Me.columnPLACAS = MyBase.Columns("PLACAS")
            Me.columnNO_ECONOMICO = MyBase.Columns("NO_ECONOMICO")
            Me.columnNO_LICENCIA = MyBase.Columns("NO_LICENCIA")
            Me.columnEXP_PAIS_DESTINO = MyBase.Columns("EXP_PAIS_DESTINO")
            Me.columnEXP_CP = MyBase.Columns("EXP_CP")
            Me.columnIMP_CP = MyBase.Columns("IMP_CP")
            Me.columnFECHA_SOLICITUD = MyBase.Columns("FECHA_SOLICITUD")
            Me.columnPEDIMENTO23 = MyBase.Columns("PEDIMENTO23")
            Me.columnPEDIMENTO34 = MyBase.Columns("PEDIMENTO34")
            Me.columnIMP_FECHA_ETA = MyBase.Columns("IMP_FECHA_ETA")
            Me.columnREGIMEN = MyBase.Columns("REGIMEN")
            Me.columnREGIMEN_IMPO = MyBase.Columns("REGIMEN_IMPO")
            Me.columnEXP_PUERTO_DESCARGA = MyBase.Columns("EXP_PUERTO_DESCARGA")
            Me.columnEXP_DESTINO_FINAL = MyBase.Columns("EXP_DESTINO_FINAL")
            Me.columnSELLODIGITAL = MyBase.Columns("SELLODIGITAL")
            Me.columnIMPOR = MyBase.Columns("IMPOR")
            Me.columnEXPOR = MyBase.Columns("EXPOR")
            Me.columnFOLIO_INGRESO = MyBase.Columns("FOLIO_INGRESO")
            Me.columnFECHA_EMISION = MyBase.Columns("FECHA_EMISION")
            Me.columnART23 = MyBase.Columns("ART23")
            Me.columnART15 = MyBase.Columns("ART15")
            Me.columnART34 = MyBase.Columns("ART34")
            Me.columnART10 = MyBase.Columns("ART10")
            Me.columnCANT_CLASE = MyBase.Columns("CANT_CLASE")
            Me.columnCONTENIDO = MyBase.Columns("CONTENIDO")
            Me.columnART34_PEDIMENTO = MyBase.Columns("ART34_PEDIMENTO")
            Me.columnAGENCIA = MyBase.Columns("AGENCIA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIMP_BUQUE = New Global.System.Data.DataColumn("IMP_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_BUQUE)
            Me.columnIMP_CONOCIMIENTO_MARITIMO = New Global.System.Data.DataColumn("IMP_CONOCIMIENTO_MARITIMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_CONOCIMIENTO_MARITIMO)
            Me.columnIMP_PUERTO_ORIGEN = New Global.System.Data.DataColumn("IMP_PUERTO_ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_PUERTO_ORIGEN)
            Me.columnIMP_PAIS_ORIGEN = New Global.System.Data.DataColumn("IMP_PAIS_ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_PAIS_ORIGEN)
            Me.columnIMPORTADOR = New Global.System.Data.DataColumn("IMPORTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTADOR)
            Me.columnIMP_DIRECCION = New Global.System.Data.DataColumn("IMP_DIRECCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_DIRECCION)
            Me.columnIMP_CIUDAD = New Global.System.Data.DataColumn("IMP_CIUDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_CIUDAD)
            Me.columnIMP_RFC = New Global.System.Data.DataColumn("IMP_RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_RFC)
            Me.columnIMP_REG = New Global.System.Data.DataColumn("IMP_REG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_REG)
            Me.columnIMP_VIAJE = New Global.System.Data.DataColumn("IMP_VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_VIAJE)
            Me.columnEXP_BUQUE = New Global.System.Data.DataColumn("EXP_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_BUQUE)
            Me.columnEXP_NOBOOKING = New Global.System.Data.DataColumn("EXP_NOBOOKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_NOBOOKING)
            Me.columnEXP_PUERTO_DESTINO = New Global.System.Data.DataColumn("EXP_PUERTO_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_PUERTO_DESTINO)
            Me.columnEXPORTADOR = New Global.System.Data.DataColumn("EXPORTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORTADOR)
            Me.columnEXP_DIRECCION = New Global.System.Data.DataColumn("EXP_DIRECCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_DIRECCION)
            Me.columnEXP_CIUDAD = New Global.System.Data.DataColumn("EXP_CIUDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_CIUDAD)
            Me.columnEXP_RFC = New Global.System.Data.DataColumn("EXP_RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_RFC)
            Me.columnEXP_FECHA_ETA = New Global.System.Data.DataColumn("EXP_FECHA_ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_FECHA_ETA)
            Me.columnEXP_REG = New Global.System.Data.DataColumn("EXP_REG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_REG)
            Me.columnEXP_VIAJE = New Global.System.Data.DataColumn("EXP_VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_VIAJE)
            Me.columnER_DESDE_REC_FISCA = New Global.System.Data.DataColumn("ER_DESDE_REC_FISCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_DESDE_REC_FISCA)
            Me.columnER_HASTA_REC_FISCA = New Global.System.Data.DataColumn("ER_HASTA_REC_FISCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_HASTA_REC_FISCA)
            Me.columnNOMBRE_AUTORIZA = New Global.System.Data.DataColumn("NOMBRE_AUTORIZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_AUTORIZA)
            Me.columnAA_NOMBRE = New Global.System.Data.DataColumn("AA_NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAA_NOMBRE)
            Me.columnPATENTE = New Global.System.Data.DataColumn("PATENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATENTE)
            Me.columnAA_RFC = New Global.System.Data.DataColumn("AA_RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAA_RFC)
            Me.columnAA_REPRESENTANTE_LEGAL = New Global.System.Data.DataColumn("AA_REPRESENTANTE_LEGAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAA_REPRESENTANTE_LEGAL)
            Me.columnALMACEN = New Global.System.Data.DataColumn("ALMACEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMACEN)
            Me.columnTRAMO = New Global.System.Data.DataColumn("TRAMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAMO)
            Me.columnFILA = New Global.System.Data.DataColumn("FILA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILA)
            Me.columnCOLUMNA = New Global.System.Data.DataColumn("COLUMNA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLUMNA)
            Me.columnNIVEL = New Global.System.Data.DataColumn("NIVEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIVEL)
            Me.columnRECIBI_APIVER = New Global.System.Data.DataColumn("RECIBI_APIVER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIBI_APIVER)
            Me.columnENTREGUE_AADUANAL = New Global.System.Data.DataColumn("ENTREGUE_AADUANAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTREGUE_AADUANAL)
            Me.columnDATOS_VEHICULO = New Global.System.Data.DataColumn("DATOS_VEHICULO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATOS_VEHICULO)
            Me.columnLINEA_TRANSPORTISTA = New Global.System.Data.DataColumn("LINEA_TRANSPORTISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA_TRANSPORTISTA)
            Me.columnNOMBRE_CHOFER = New Global.System.Data.DataColumn("NOMBRE_CHOFER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_CHOFER)
            Me.columnPLACAS = New Global.System.Data.DataColumn("PLACAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACAS)
            Me.columnNO_ECONOMICO = New Global.System.Data.DataColumn("NO_ECONOMICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_ECONOMICO)
            Me.columnNO_LICENCIA = New Global.System.Data.DataColumn("NO_LICENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_LICENCIA)
            Me.columnEXP_PAIS_DESTINO = New Global.System.Data.DataColumn("EXP_PAIS_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_PAIS_DESTINO)
            Me.columnEXP_CP = New Global.System.Data.DataColumn("EXP_CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_CP)
            Me.columnIMP_CP = New Global.System.Data.DataColumn("IMP_CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_CP)
            Me.columnFECHA_SOLICITUD = New Global.System.Data.DataColumn("FECHA_SOLICITUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_SOLICITUD)
            Me.columnPEDIMENTO23 = New Global.System.Data.DataColumn("PEDIMENTO23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEDIMENTO23)
            Me.columnPEDIMENTO34 = New Global.System.Data.DataColumn("PEDIMENTO34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEDIMENTO34)
            Me.columnIMP_FECHA_ETA = New Global.System.Data.DataColumn("IMP_FECHA_ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_FECHA_ETA)
            Me.columnREGIMEN = New Global.System.Data.DataColumn("REGIMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGIMEN)
            Me.columnREGIMEN_IMPO = New Global.System.Data.DataColumn("REGIMEN_IMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGIMEN_IMPO)
            Me.columnEXP_PUERTO_DESCARGA = New Global.System.Data.DataColumn("EXP_PUERTO_DESCARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_PUERTO_DESCARGA)
            Me.columnEXP_DESTINO_FINAL = New Global.System.Data.DataColumn("EXP_DESTINO_FINAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_DESTINO_FINAL)
            Me.columnSELLODIGITAL = New Global.System.Data.DataColumn("SELLODIGITAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELLODIGITAL)
            Me.columnIMPOR = New Global.System.Data.DataColumn("IMPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPOR)
            Me.columnEXPOR = New Global.System.Data.DataColumn("EXPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPOR)
            Me.columnFOLIO_INGRESO = New Global.System.Data.DataColumn("FOLIO_INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_INGRESO)
            Me.columnFECHA_EMISION = New Global.System.Data.DataColumn("FECHA_EMISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_EMISION)
            Me.columnART23 = New Global.System.Data.DataColumn("ART23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART23)
            Me.columnART15 = New Global.System.Data.DataColumn("ART15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART15)
            Me.columnART34 = New Global.System.Data.DataColumn("ART34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART34)
            Me.columnART10 = New Global.System.Data.DataColumn("ART10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART10)
            Me.columnCANT_CLASE = New Global.System.Data.DataColumn("CANT_CLASE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANT_CLASE)
            Me.columnCONTENIDO = New Global.System.Data.DataColumn("CONTENIDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTENIDO)
            Me.columnART34_PEDIMENTO = New Global.System.Data.DataColumn("ART34_PEDIMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART34_PEDIMENTO)
            Me.columnAGENCIA = New Global.System.Data.DataColumn("AGENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGENCIA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIMPEXPEMISORRECEPTORRow() As IMPEXPEMISORRECEPTORRow
            Return CType(Me.NewRow,IMPEXPEMISORRECEPTORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IMPEXPEMISORRECEPTORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IMPEXPEMISORRECEPTORRow)
        End Function
        
    End Class
    
End Class
