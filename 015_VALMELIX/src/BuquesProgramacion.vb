Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Vessel schedule (Consultas ribbon, "ConsultasProgrmacionBuques"): the scheduled, berthed and anchored vessels
''' from the catalog operations (buquesProgramados, buquesAtracados, buquesFondeados, read through clWidgets into
''' DS_Fondeados), one tab each, and their reports: rptprogramados (the berthed vessels in its subreport),
''' rptatracados, rptfondeados, rptprogfon (scheduled and anchored) and rptdisponibilidad (each berth in use,
''' by which vessel and since when).
''' </summary>
Public Class BuquesProgramacion

    Private Sub BuquesProgramacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbReporte.SelectedIndex = 0
        consultar()
    End Sub

    ''' <summary>Reloads the three lists, and the berths in use from the berthed vessels.</summary>
    Public Sub consultar()
        Dim lWidgets As New clWidgets
        Me.Cursor = Cursors.WaitCursor
        DS_Fondeados.Clear()
        DS_Fondeados.PROGRAMADOS.Merge(lWidgets.ObtieneProgramacionBuques().PROGRAMADOS)
        DS_Fondeados.ATRACADOS.Merge(lWidgets.ObtieneBuquesAtracados().ATRACADOS)
        DS_Fondeados.FONDEADOS.Merge(lWidgets.ObtieneFondeos().FONDEADOS)
        For Each lAtracado As DataRow In DS_Fondeados.ATRACADOS.Rows
            DS_Fondeados.DISPONIBLES.AddDISPONIBLESRow(lAtracado("BUQUE").ToString, lAtracado("F_ATRAQUE").ToString, _
                                                       lAtracado("MUELLE").ToString, lAtracado("VID").ToString)
        Next
        DS_Fondeados.AcceptChanges()
        tabProgramados.Text = "Programados (" & DS_Fondeados.PROGRAMADOS.Rows.Count & ")"
        tabAtracados.Text = "Atracados (" & DS_Fondeados.ATRACADOS.Rows.Count & ")"
        tabFondeados.Text = "Fondeados (" & DS_Fondeados.FONDEADOS.Rows.Count & ")"
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>Shows the report chosen in cmbReporte with the lists on screen.</summary>
    Private Sub imprimirReporte()
        Dim lReporte As ReportClass = Nothing
        Dim lDatos As VALMELIX.DS_Fondeados
        Try
            Select Case cmbReporte.SelectedIndex
                Case 0
                    lReporte = New rptprogramados
                    lReporte.SetDataSource(CType(DS_Fondeados.PROGRAMADOS, DataTable))
                    lReporte.Subreports(0).SetDataSource(CType(DS_Fondeados.ATRACADOS, DataTable))
                Case 1
                    lReporte = New rptatracados
                    lReporte.SetDataSource(CType(DS_Fondeados.ATRACADOS, DataTable))
                Case 2
                    lReporte = New rptfondeados
                    lReporte.SetDataSource(CType(DS_Fondeados.FONDEADOS, DataTable))
                Case 3
                    lReporte = New rptprogfon
                    lDatos = New VALMELIX.DS_Fondeados
                    lDatos.EnforceConstraints = False
                    lDatos.PROGRAMADOS.Merge(DS_Fondeados.PROGRAMADOS)
                    lDatos.FONDEADOS.Merge(DS_Fondeados.FONDEADOS)
                    lReporte.SetDataSource(lDatos)
                Case 4
                    lReporte = New rptdisponibilidad
                    lReporte.SetDataSource(CType(DS_Fondeados.DISPONIBLES, DataTable))
            End Select
            If Not lReporte Is Nothing Then
                Dim lDialogoImpresion As DialogImpresion = New DialogImpresion
                lReporte.PrintOptions.PaperSize = PaperSize.PaperLetter
                lReporte.PrintOptions.PaperOrientation = PaperOrientation.Landscape
                lDialogoImpresion.CrystalReportViewer1.ReportSource = lReporte
                lDialogoImpresion.Show()
            End If
        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión: " & ex.Message)
        End Try
    End Sub

    Private Sub tlbarBtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnBuscar.Click
        consultar()
    End Sub

    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        imprimirReporte()
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

End Class
