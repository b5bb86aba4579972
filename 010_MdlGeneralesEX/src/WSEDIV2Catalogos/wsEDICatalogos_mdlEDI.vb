Imports System.Web.Services
Imports System.Xml.Serialization

Namespace WSEDIV2Catalogos

    ''' <summary>
    ''' Handler signatures for the catalog service's completion events. Each handler gets the
    ''' sending client and the completion args of the matching type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub AgenteAduanalCompletedEventHandler(ByVal sender As Object, ByVal e As AgenteAduanalCompletedEventArgs)

    ''' <summary>
    ''' Being a Sub, the handler returns nothing, so any reply data has to be read from the args
    ''' object rather than from the handler's return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub AreasCompletedEventHandler(ByVal sender As Object, ByVal e As AreasCompletedEventArgs)

    ''' <summary>
    ''' The underscore is part of both identifiers, so this handler type and its args type must keep
    ''' the exact spelling Areas_Almacen for the declaration to compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub Areas_AlmacenCompletedEventHandler(ByVal sender As Object, ByVal e As Areas_AlmacenCompletedEventArgs)

    ''' <summary>
    ''' This and the BuquesOperacion handler below have the same parameter shape but are separate
    ''' delegate types, each tied to its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub BuquesCompletedEventHandler(ByVal sender As Object, ByVal e As BuquesCompletedEventArgs)

    ''' <summary>
    ''' The args type is referenced unqualified, so it must be declared in this namespace or
    ''' reachable through the imports at the top of the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub BuquesOperacionCompletedEventHandler(ByVal sender As Object, ByVal e As BuquesOperacionCompletedEventArgs)

    ''' <summary>
    ''' The sender parameter is typed Object, so a handler must cast it before reaching any client
    ''' member; CType throws InvalidCastException on a mismatch, while TryCast gives Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub Conceptos_MovCompletedEventHandler(ByVal sender As Object, ByVal e As Conceptos_MovCompletedEventArgs)

    ''' <summary>
    ''' Delegates are multicast: with several handlers attached, they run in the order they were
    ''' added, and an exception thrown by one skips the ones after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub ConductoresCompletedEventHandler(ByVal sender As Object, ByVal e As ConductoresCompletedEventArgs)

    ''' <summary>
    ''' RemoveHandler detaches a handler only when given the same method and target that AddHandler
    ''' used; a second lambda with the same body is a different delegate and stays attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub DemorasCompletedEventHandler(ByVal sender As Object, ByVal e As DemorasCompletedEventArgs)

    ''' <summary>
    ''' Being Public, this type can be used for variables and parameters in other assemblies as well
    ''' as in this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub DispMuellesCompletedEventHandler(ByVal sender As Object, ByVal e As DispMuellesCompletedEventArgs)

    ''' <summary>
    ''' GeneratedCodeAttribute only adds metadata naming the producing tool; it has no effect on how
    ''' the delegate behaves at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub EmbalajeCompletedEventHandler(ByVal sender As Object, ByVal e As EmbalajeCompletedEventArgs)

    ''' <summary>
    ''' Both parameters are ByVal, so reassigning sender or e inside a handler does not change the
    ''' variables of the code that invoked it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub EmpresasCompletedEventHandler(ByVal sender As Object, ByVal e As EmpresasCompletedEventArgs)

    ''' <summary>
    ''' A handler can be written as a lambda, such as Sub(s, a) followed by a body, and VB infers
    ''' the types of s and a from this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub EquipoCompletedEventHandler(ByVal sender As Object, ByVal e As EquipoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub EstadosDocCompletedEventHandler(ByVal sender As Object, ByVal e As EstadosDocCompletedEventArgs)

    ''' <summary>
    ''' This and ImosDivisionCompletedEventHandler below are unrelated delegate types, each bound to
    ''' its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub ImosCompletedEventHandler(ByVal sender As Object, ByVal e As ImosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub ImosDivisionCompletedEventHandler(ByVal sender As Object, ByVal e As ImosDivisionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub ManiobristasCompletedEventHandler(ByVal sender As Object, ByVal e As ManiobristasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub MarcaCompletedEventHandler(ByVal sender As Object, ByVal e As MarcaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub ModeloCompletedEventHandler(ByVal sender As Object, ByVal e As ModeloCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub MuellesCompletedEventHandler(ByVal sender As Object, ByVal e As MuellesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub NavierasCompletedEventHandler(ByVal sender As Object, ByVal e As NavierasCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub PaisesCompletedEventHandler(ByVal sender As Object, ByVal e As PaisesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub PilotosCompletedEventHandler(ByVal sender As Object, ByVal e As PilotosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub ProductosCompletedEventHandler(ByVal sender As Object, ByVal e As ProductosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub PuertosCompletedEventHandler(ByVal sender As Object, ByVal e As PuertosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub RecintosCompletedEventHandler(ByVal sender As Object, ByVal e As RecintosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub RegimenesCompletedEventHandler(ByVal sender As Object, ByVal e As RegimenesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub RemolcadoresCompletedEventHandler(ByVal sender As Object, ByVal e As RemolcadoresCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub RolesEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As RolesEmpresaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub RolesUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As RolesUsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub SucesosCompletedEventHandler(ByVal sender As Object, ByVal e As SucesosCompletedEventArgs)

    ''' <summary>
    ''' Tipo_Ariculos must be spelled identically here and in its args type name; changing only one
    ''' of the two breaks this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub Tipo_AriculosCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_AriculosCompletedEventArgs)

    ''' <summary>
    ''' Tipo_Documentos here and Tipos_Carga below differ in the prefix, so each name has to be
    ''' matched letter for letter, apart from case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub Tipo_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_DocumentosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub Tipos_CargaCompletedEventHandler(ByVal sender As Object, ByVal e As Tipos_CargaCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub Tipos_ContenedorCompletedEventHandler(ByVal sender As Object, ByVal e As Tipos_ContenedorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub Tipos_MovCompletedEventHandler(ByVal sender As Object, ByVal e As Tipos_MovCompletedEventArgs)

    ''' <summary>
    ''' This is the last handler whose name starts with a capital letter; the three that follow
    ''' start in lower case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub TransportesCompletedEventHandler(ByVal sender As Object, ByVal e As TransportesCompletedEventArgs)

    ''' <summary>
    ''' buquesAtracados, buquesFondeados and buquesHistorico follow the same pattern as the other
    ''' catalog handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub buquesAtracadosCompletedEventHandler(ByVal sender As Object, ByVal e As buquesAtracadosCompletedEventArgs)

    ''' <summary>
    ''' VB identifiers ignore case, so declaring a BuquesFondeadosCompletedEventHandler in this
    ''' namespace would clash with this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub buquesFondeadosCompletedEventHandler(ByVal sender As Object, ByVal e As buquesFondeadosCompletedEventArgs)

    ''' <summary>
    ''' A variable of this type that holds Nothing throws NullReferenceException when invoked
    ''' directly, so it must be checked, or invoked with ?.Invoke, first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")> _
    Public Delegate Sub buquesHistoricoCompletedEventHandler(ByVal sender As Object, ByVal e As buquesHistoricoCompletedEventArgs)

End Namespace
