Imports Infragistics.Win.UltraWinGrid
Imports System
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Excel

Partial Public Class documentoConsultasAvanzadas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the screen for one section. Only "pagos" and "soliciutdesmultiples" preselect a
    ''' document type; the default "consultas" or any other value leaves the type combo as cleared.
    ''' </summary>
    Public Sub Init(Optional ByVal pSeccion As String = "consultas")

        ' Clearing runs first, so the binding, radio choice and preselected type set below are not
        ' wiped by it.
        mdlGenerales.limpiarControles(Me)

        'Carga el combo de tipo de documentos
        TIPODOCUMENTOSBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        TIPODOCUMENTOSBindingSource.DataMember = "TIPO_DOCUMENTOS"
        ' The binding source gets its table before the combo is bound to it, so the combo fills
        ' with document types in one step.
        cmbTipoDeDocumento.DataSource = TIPODOCUMENTOSBindingSource

        'Establece la seleccion de entrada para el control rdion en el grupo de consultas
        rbtnOpcionEnt.Checked = True

        'Establece la visibilidad de algunos controles a acuerdo al rol de la empresa
        If mdlGenerales.tieneRolEmpresa("0").Equals("1") Then

            'Permite seleccionar la empresa y ver documentos de cualquiera
            lblEmpresa.Visible = True
            txtEmpresa.Visible = True
            btnBuscarEmpresa.Visible = True

            'Permite seleccionar la empresa y ver documentos de cualquiera
            chkVerComoAdministrador.Visible = True

        Else

            'No permite seleccionar la empresa ni ver documentos de cualquiera
            chkVerComoAdministrador.Visible = False

        End If

        ' String matching here is exact and case-sensitive under the default binary comparison, so
        ' a section name with different spelling or casing selects nothing.
        Select Case pSeccion

            Case "pagos"
                ' Setting Value only works after the combo is bound above; the value has to match
                ' a type in TIPO_DOCUMENTOS for an item to become selected.
                cmbTipoDeDocumento.Value = 8

            Case "soliciutdesmultiples"
                cmbTipoDeDocumento.Value = 10

        End Select

        ' Runs last, after the role checks and section preselection.
        AjustaGrid()

    End Sub

End Class
