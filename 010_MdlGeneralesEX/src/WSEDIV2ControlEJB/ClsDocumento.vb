Option Strict Off
Option Explicit On


Namespace WSEDIV2ControlEJB

    ''' <summary>
    ''' Envelope of a document as DocumentoConsulta and AduanaMultipleConsulta return it: the header, who asked for it, its attachments, signatures and incidents, and the detail of its kind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDocumento
        
        Private nidField As String
        
        Private codigo_de_documentoField As String
        
        Private tipodocumentoField As String
        
        Private tipo_de_DocumentoField As String
        
        Private fechacreacionField As String
        
        Private nidempresaField As String
        
        Private nidusuarioField As String
        
        Private nidestado_documentoField As String
        
        Private estado_documentoField As String
        
        Private descripcion_estado_documentoField As String
        
        Private nidAutoasignadoActualField As String
        
        Private asuntoField As String
        
        Private descripcionField As String
        
        Private usuario_SolicitanteField As ClsUsuarios
        
        Private empresa_SolicitanteField As ClsEmpresas
        
        Private relacion_ArchivosField As ClsArchivos()
        
        Private relacionFirmaExpedienteField As ClsFirmaExpediente()
        
        Private relacionIncidenciasField As ClsIncidencia()
        
        Private documentoAduanaMultipleField As ClsAduanaMultiple()
        
        Private actaprogramacionField As ClsActaProgramacion
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo_de_documento() As String
            Get
                Return Me.codigo_de_documentoField
            End Get
            Set
                Me.codigo_de_documentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipodocumento() As String
            Get
                Return Me.tipodocumentoField
            End Get
            Set
                Me.tipodocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Documento() As String
            Get
                Return Me.tipo_de_DocumentoField
            End Get
            Set
                Me.tipo_de_DocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechacreacion() As String
            Get
                Return Me.fechacreacionField
            End Get
            Set
                Me.fechacreacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidestado_documento() As String
            Get
                Return Me.nidestado_documentoField
            End Get
            Set
                Me.nidestado_documentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado_documento() As String
            Get
                Return Me.estado_documentoField
            End Get
            Set
                Me.estado_documentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_estado_documento() As String
            Get
                Return Me.descripcion_estado_documentoField
            End Get
            Set
                Me.descripcion_estado_documentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidAutoasignadoActual() As String
            Get
                Return Me.nidAutoasignadoActualField
            End Get
            Set
                Me.nidAutoasignadoActualField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property asunto() As String
            Get
                Return Me.asuntoField
            End Get
            Set
                Me.asuntoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario_Solicitante() As ClsUsuarios
            Get
                Return Me.usuario_SolicitanteField
            End Get
            Set
                Me.usuario_SolicitanteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresa_Solicitante() As ClsEmpresas
            Get
                Return Me.empresa_SolicitanteField
            End Get
            Set
                Me.empresa_SolicitanteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relacion_Archivos", IsNullable:=true)>  _
        Public Property relacion_Archivos() As ClsArchivos()
            Get
                Return Me.relacion_ArchivosField
            End Get
            Set
                Me.relacion_ArchivosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relacionFirmaExpediente", IsNullable:=true)>  _
        Public Property relacionFirmaExpediente() As ClsFirmaExpediente()
            Get
                Return Me.relacionFirmaExpedienteField
            End Get
            Set
                Me.relacionFirmaExpedienteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("relacionIncidencias", IsNullable:=true)>  _
        Public Property relacionIncidencias() As ClsIncidencia()
            Get
                Return Me.relacionIncidenciasField
            End Get
            Set
                Me.relacionIncidenciasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("documentoAduanaMultiple", IsNullable:=true)>  _
        Public Property documentoAduanaMultiple() As ClsAduanaMultiple()
            Get
                Return Me.documentoAduanaMultipleField
            End Get
            Set
                Me.documentoAduanaMultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property actaprogramacion() As ClsActaProgramacion
            Get
                Return Me.actaprogramacionField
            End Get
            Set
                Me.actaprogramacionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The user who created a document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsUsuarios
        
        Private nidField As String
        
        Private nombreField As String
        
        Private apellido_PaternoField As String
        
        Private apellido_MaternoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellido_Paterno() As String
            Get
                Return Me.apellido_PaternoField
            End Get
            Set
                Me.apellido_PaternoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellido_Materno() As String
            Get
                Return Me.apellido_MaternoField
            End Get
            Set
                Me.apellido_MaternoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A company: the one that asked for a document, or a supplier in an acta de programacion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsEmpresas
        
        Private nidField As String
        
        Private razon_SocialField As String
        
        Private patenteField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property razon_Social() As String
            Get
                Return Me.razon_SocialField
            End Get
            Set
                Me.razon_SocialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An incident recorded on a document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsIncidencia
        
        Private nidField As String
        
        Private fechaemisionField As String
        
        Private descripcionField As String
        
        Private nombre_usuarioField As String
        
        Private nombre_empresaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaemision() As String
            Get
                Return Me.fechaemisionField
            End Get
            Set
                Me.fechaemisionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_usuario() As String
            Get
                Return Me.nombre_usuarioField
            End Get
            Set
                Me.nombre_usuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_empresa() As String
            Get
                Return Me.nombre_empresaField
            End Get
            Set
                Me.nombre_empresaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An acta de programacion, sent with actaProgramacionDocumento and kept in ClsDocumento.actaprogramacion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsActaProgramacion
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private fechavigenciaField As String
        
        Private observacionesField As String
        
        Private objEmpresasField As ClsEmpresas()
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechavigencia() As String
            Get
                Return Me.fechavigenciaField
            End Get
            Set
                Me.fechavigenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("objEmpresas", IsNullable:=true)>  _
        Public Property objEmpresas() As ClsEmpresas()
            Get
                Return Me.objEmpresasField
            End Get
            Set
                Me.objEmpresasField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The customs detail of a document (one per document), sent with AduanaMultipleDocumento; each screen fills the list of its own kind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultiple
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        Private niddocumentoEntradaField As String
        
        Private codigoDocEntradaField As String
        
        Private nidempresadestinoField As String
        
        Private tipomovimientoField As String
        
        Private finicioOperacionField As String
        
        Private ffinOperacionField As String
        
        Private comentariosField As String
        
        Private referenciaField As String
        
        Private referenciaAduanaField As String
        
        Private observacionessupervisorField As String
        
        Private nidbuqueField As String
        
        Private nombre_de_buqueField As String
        
        Private aduanaMultipleEmpresasField As ClsAduanaMultipleEmpresas()
        
        Private aduanaMultipleVehiculosField As ClsAduanaMultipleVehiculos()
        
        Private aduanaMultipleComputoField As ClsAduanaMultipleComputo()
        
        Private aduanaMultipleSellosField As ClsAduanaMultipleSellos()
        
        Private aduanaMultipleTraspaleoField As ClsAduanaMultipleTraspaleo()
        
        Private aduanaMultipleEtiquetadoField As ClsAduanaMultipleEtiquetado()
        
        Private aduanaMultipleVaciosField As ClsAduanaMultipleVacios()
        
        Private aduanaMultipleSuministroField As ClsAduanaMultipleSuministro()
        
        Private aduanaMultipleMermaField As ClsAduanaMultipleMerma()
        
        Private aduanaMultipleAvituallaField As ClsAduanaMultipleAvitualla()
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumentoEntrada() As String
            Get
                Return Me.niddocumentoEntradaField
            End Get
            Set
                Me.niddocumentoEntradaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigoDocEntrada() As String
            Get
                Return Me.codigoDocEntradaField
            End Get
            Set
                Me.codigoDocEntradaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresadestino() As String
            Get
                Return Me.nidempresadestinoField
            End Get
            Set
                Me.nidempresadestinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipomovimiento() As String
            Get
                Return Me.tipomovimientoField
            End Get
            Set
                Me.tipomovimientoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property finicioOperacion() As String
            Get
                Return Me.finicioOperacionField
            End Get
            Set
                Me.finicioOperacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffinOperacion() As String
            Get
                Return Me.ffinOperacionField
            End Get
            Set
                Me.ffinOperacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property comentarios() As String
            Get
                Return Me.comentariosField
            End Get
            Set
                Me.comentariosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property referenciaAduana() As String
            Get
                Return Me.referenciaAduanaField
            End Get
            Set
                Me.referenciaAduanaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property observacionessupervisor() As String
            Get
                Return Me.observacionessupervisorField
            End Get
            Set
                Me.observacionessupervisorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuque() As String
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_buque() As String
            Get
                Return Me.nombre_de_buqueField
            End Get
            Set
                Me.nombre_de_buqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleEmpresas", IsNullable:=true)>  _
        Public Property aduanaMultipleEmpresas() As ClsAduanaMultipleEmpresas()
            Get
                Return Me.aduanaMultipleEmpresasField
            End Get
            Set
                Me.aduanaMultipleEmpresasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleVehiculos", IsNullable:=true)>  _
        Public Property aduanaMultipleVehiculos() As ClsAduanaMultipleVehiculos()
            Get
                Return Me.aduanaMultipleVehiculosField
            End Get
            Set
                Me.aduanaMultipleVehiculosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleComputo", IsNullable:=true)>  _
        Public Property aduanaMultipleComputo() As ClsAduanaMultipleComputo()
            Get
                Return Me.aduanaMultipleComputoField
            End Get
            Set
                Me.aduanaMultipleComputoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleSellos", IsNullable:=true)>  _
        Public Property aduanaMultipleSellos() As ClsAduanaMultipleSellos()
            Get
                Return Me.aduanaMultipleSellosField
            End Get
            Set
                Me.aduanaMultipleSellosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleTraspaleo", IsNullable:=true)>  _
        Public Property aduanaMultipleTraspaleo() As ClsAduanaMultipleTraspaleo()
            Get
                Return Me.aduanaMultipleTraspaleoField
            End Get
            Set
                Me.aduanaMultipleTraspaleoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleEtiquetado", IsNullable:=true)>  _
        Public Property aduanaMultipleEtiquetado() As ClsAduanaMultipleEtiquetado()
            Get
                Return Me.aduanaMultipleEtiquetadoField
            End Get
            Set
                Me.aduanaMultipleEtiquetadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleVacios", IsNullable:=true)>  _
        Public Property aduanaMultipleVacios() As ClsAduanaMultipleVacios()
            Get
                Return Me.aduanaMultipleVaciosField
            End Get
            Set
                Me.aduanaMultipleVaciosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleSuministro", IsNullable:=true)>  _
        Public Property aduanaMultipleSuministro() As ClsAduanaMultipleSuministro()
            Get
                Return Me.aduanaMultipleSuministroField
            End Get
            Set
                Me.aduanaMultipleSuministroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleMerma", IsNullable:=true)>  _
        Public Property aduanaMultipleMerma() As ClsAduanaMultipleMerma()
            Get
                Return Me.aduanaMultipleMermaField
            End Get
            Set
                Me.aduanaMultipleMermaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleAvitualla", IsNullable:=true)>  _
        Public Property aduanaMultipleAvitualla() As ClsAduanaMultipleAvitualla()
            Get
                Return Me.aduanaMultipleAvituallaField
            End Get
            Set
                Me.aduanaMultipleAvituallaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A vehicle of a customs document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleVehiculos
        
        Private placa_de_VehiculoField As String
        
        Private marca_de_VehiculoField As String
        
        Private modelo_de_VehiculoField As String
        
        Private vehiculos_de_cargaPesadaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property placa_de_Vehiculo() As String
            Get
                Return Me.placa_de_VehiculoField
            End Get
            Set
                Me.placa_de_VehiculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca_de_Vehiculo() As String
            Get
                Return Me.marca_de_VehiculoField
            End Get
            Set
                Me.marca_de_VehiculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modelo_de_Vehiculo() As String
            Get
                Return Me.modelo_de_VehiculoField
            End Get
            Set
                Me.modelo_de_VehiculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vehiculos_de_cargaPesada() As String
            Get
                Return Me.vehiculos_de_cargaPesadaField
            End Get
            Set
                Me.vehiculos_de_cargaPesadaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty container entering in the third shift.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleVacios
        
        Private nidField As String
        
        Private nidtipocontenedorField As String
        
        Private descripcion_de_tipo_contenedorField As String
        
        Private numerocontenedorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipocontenedor() As String
            Get
                Return Me.nidtipocontenedorField
            End Get
            Set
                Me.nidtipocontenedorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_de_tipo_contenedor() As String
            Get
                Return Me.descripcion_de_tipo_contenedorField
            End Get
            Set
                Me.descripcion_de_tipo_contenedorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numerocontenedor() As String
            Get
                Return Me.numerocontenedorField
            End Get
            Set
                Me.numerocontenedorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A fuel supply to a vessel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleSuministro
        
        Private nidviajeField As String
        
        Private nidmuelleField As String
        
        Private nombre_del_MuelleField As String
        
        Private nidtiposuministroField As String
        
        Private tipo_de_suministroField As String
        
        Private nidtipocombustibleField As String
        
        Private tipo_de_CombustibleField As String
        
        Private cantidadField As String
        
        Private capacidad_de_tanquesField As String
        
        Private nidbuquesuministroField As String
        
        Private buque_suministradoField As String
        
        Private descripcionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmuelle() As String
            Get
                Return Me.nidmuelleField
            End Get
            Set
                Me.nidmuelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_del_Muelle() As String
            Get
                Return Me.nombre_del_MuelleField
            End Get
            Set
                Me.nombre_del_MuelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtiposuministro() As String
            Get
                Return Me.nidtiposuministroField
            End Get
            Set
                Me.nidtiposuministroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_suministro() As String
            Get
                Return Me.tipo_de_suministroField
            End Get
            Set
                Me.tipo_de_suministroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipocombustible() As String
            Get
                Return Me.nidtipocombustibleField
            End Get
            Set
                Me.nidtipocombustibleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Combustible() As String
            Get
                Return Me.tipo_de_CombustibleField
            End Get
            Set
                Me.tipo_de_CombustibleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capacidad_de_tanques() As String
            Get
                Return Me.capacidad_de_tanquesField
            End Get
            Set
                Me.capacidad_de_tanquesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuquesuministro() As String
            Get
                Return Me.nidbuquesuministroField
            End Get
            Set
                Me.nidbuquesuministroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque_suministrado() As String
            Get
                Return Me.buque_suministradoField
            End Get
            Set
                Me.buque_suministradoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Waste or shrinkage sent for destruction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleMerma
        
        Private nidaduanamultipleField As String
        
        Private pedimentoField As String
        
        Private cantidadField As String
        
        Private cantidad_Declarada_En_BLField As String
        
        Private porcentaje_del_totalField As String
        
        Private descripcionField As String
        
        Private destinoField As String
        
        Private proceso_destruccionField As String
        
        Private nidempresaField As String
        
        Private empresa_DestinoField As String
        
        Private recintoField As String
        
        Private calleField As String
        
        Private numero_ExteriorField As String
        
        Private numero_InteriorField As String
        
        Private coloniaField As String
        
        Private codigo_PostalField As String
        
        Private ciudadField As String
        
        Private estadoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As String
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad_Declarada_En_BL() As String
            Get
                Return Me.cantidad_Declarada_En_BLField
            End Get
            Set
                Me.cantidad_Declarada_En_BLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property porcentaje_del_total() As String
            Get
                Return Me.porcentaje_del_totalField
            End Get
            Set
                Me.porcentaje_del_totalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property destino() As String
            Get
                Return Me.destinoField
            End Get
            Set
                Me.destinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property proceso_destruccion() As String
            Get
                Return Me.proceso_destruccionField
            End Get
            Set
                Me.proceso_destruccionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresa_Destino() As String
            Get
                Return Me.empresa_DestinoField
            End Get
            Set
                Me.empresa_DestinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_Exterior() As String
            Get
                Return Me.numero_ExteriorField
            End Get
            Set
                Me.numero_ExteriorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_Interior() As String
            Get
                Return Me.numero_InteriorField
            End Get
            Set
                Me.numero_InteriorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo_Postal() As String
            Get
                Return Me.codigo_PostalField
            End Get
            Set
                Me.codigo_PostalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An entry permit, sent with captPermisoEntradaDocumento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCaptPermisoEntrada
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A departure permit, sent with captPermisoSalidaDocumento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCaptPermisoSalida
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An anchoring permit, sent with captPermisoFondeoDocumento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCaptPermisoFondeo
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A movement permit, sent with CaptPermisoMovimientoDocumento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCaptPermisoMovimiento
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A change of consignee, sent with cambioConsignacionDocumento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsCambioConsignacion
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A SAMM3 message, as Samm3Consulta returns it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsSamm3
        
        Private nidField As String
        
        Private niddocumentoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The document that consultaDocumentoCartaNoAdeudo asks about.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Documento
        
        Private nidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A voyage, as OperacionObtieneViaje returns it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Viajes
        
        Private nidviajeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
    End Class
    
End Namespace
