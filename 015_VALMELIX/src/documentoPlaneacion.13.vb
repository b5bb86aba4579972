' Wires the form's edit buttons to editarCarga, each passing a planning kind (import or export)
' and the group whose load is edited: either a PAR_ControlMensajes value or the literal text
' RECINTOS.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports AduanaContenedoresVacios
Imports AduanaEmbarqueDesembarque
Imports AduanaEtiquetado
Imports AduanaEntradaHerramienta
Imports AduanaDespachoXDistinto
Imports AduanaComputo
Imports AduanaSuministroCombustible
Imports AduanaTraspaleo
Imports AduanaMermasDesperdicios
Imports BuquesSolInfraestructura
Imports CambioConsignacion
Imports CapitaniaPermisoSalida
Imports CapitaniaPermisoFondeo
Imports CapitaniaPermisoMovimiento
Imports CapitaniaPermisoEntrada
Imports CapitaniaCartaNoAdeudo
Imports ActaProgramacion
Imports OrdenCompra
Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

#Region "Bofon editar"

    Private Sub btnEditarAAExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarAAExpo.Click
        ' Unlike the recinto buttons, the group here comes from PAR_ControlMensajes rather than
        ' from literal text.
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, PAR_ControlMensajes.PlaneacionAgenteAduanal)
    End Sub

    Private Sub btnEditarRecintoImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarRecintoImpo.Click
        ' The import and export recinto handlers pass identical RECINTOS text, so editarCarga can
        ' tell them apart only by the planning kind.
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, "RECINTOS")

    End Sub

    Private Sub btnEditarRecintoExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarRecintoExpo.Click
        ' Export counterpart of the import recinto handler above.
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, "RECINTOS")
    End Sub

    Private Sub btnEditarCargaCEnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarCargaCEnt.Click
    End Sub


#End Region
End Class
