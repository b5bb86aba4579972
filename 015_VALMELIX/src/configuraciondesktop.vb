' A form that edits the local desktop layout: four combo selections and a "start enabled"
' checkbox, persisted to configuracionLocal.xml in the application folder. On load it reads the
' widget list from configuracion.xml into the binding source, then fills the controls from the
' local file. Saving goes through the toolbar dispatcher, re-reads the local file, replaces its
' desktop and options rows, and writes the whole dataset back.
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Public Class configuraciondesktop

    Private dsConfig As New DS_configuracionLocal

    ''' <summary>
    ''' Only the save and exit identifiers trigger an action. Other known identifiers do nothing,
    ''' and an unknown one shows an error box.
    ''' </summary>
    Private Sub ControlBarraFunciones(ByVal pTipoBoton As String)
        Select Case pTipoBoton
            Case PAR_ControlMensajes.BarraControlGuardar

                Call funcionGuardar()

            Case PAR_ControlMensajes.BarraControlNuevo

            Case PAR_ControlMensajes.BarraControlBorrar

            Case PAR_ControlMensajes.BarraControlImprimir

            Case PAR_ControlMensajes.BarraControlIncidencias

            Case PAR_ControlMensajes.BarraControlRechazar

            Case PAR_ControlMensajes.BarraControlSalir

                Me.Close()

            Case PAR_ControlMensajes.BarraControlAprobar


            Case Else

                MessageBox.Show("Identificador de botón Incorrecto", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Select
    End Sub
    Private Sub funcionGuardar()
        ' Reloading from disk keeps tables that this method does not rewrite intact when WriteXml
        ' saves the whole dataset.
        dsConfig = New DS_configuracionLocal
        dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
        Dim dr1() As DataRow
        dr1 = dsConfig.desktop.Select()
        ' Clearing and accepting first leaves exactly one desktop row. An empty combo is stored as
        ' an empty string rather than a null.
        dsConfig.desktop.Clear()
        dsConfig.desktop.AcceptChanges()
        dsConfig.desktop.AdddesktopRow(If(cmb00.Value Is Nothing, "", cmb00.Value.ToString), If(cmb01.Value Is Nothing, "", cmb01.Value.ToString), If(cmb10.Value Is Nothing, "", cmb10.Value.ToString), If(cmb11.Value Is Nothing, "", cmb11.Value.ToString))
        dsConfig.AcceptChanges()

        dr1 = dsConfig.opcionesdesktop.Select()
        ' The signature and proxy choices are kept as the file holds them.
        Dim firma As String = If(dr1.Length > 0, dr1(0)("habilitarfirma").ToString, "1")
        ' With no options row yet, the signature flag defaults to "1" and the proxy flag to "0".
        Dim proxy As String = If(dr1.Length > 0, dr1(0)("habilitaproxy").ToString, "0")
        dsConfig.opcionesdesktop.Clear()
        ' The startup flag is written as "1" or "0", which is the text the Load check compares
        ' against.
        If chkhabilitarinicio.Checked = True Then
            dsConfig.opcionesdesktop.AddopcionesdesktopRow("1", firma, proxy)
        Else
            dsConfig.opcionesdesktop.AddopcionesdesktopRow("0", firma, proxy)
        End If
        dsConfig.AcceptChanges()
        dsConfig.WriteXml(Application.StartupPath & "\configuracionLocal.xml")
        StatusBar.Text = "Información Almacenada"
    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        ControlBarraFunciones(PAR_ControlMensajes.BarraControlGuardar)
    End Sub

    Private Sub configuraciondesktop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim widgets As New DS_configuracion
        dsConfig = New DS_configuracionLocal
        widgets = New DS_configuracion
        widgets.ReadXml(Application.StartupPath & "\configuracion.xml")
        ' The binding source's rows come from the widgets table of configuracion.xml.
        WidgetsBindingSource.DataSource = widgets.widgets
        dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
        Dim dr0() As DataRow
        dr0 = dsConfig.desktop.Select()

        ' Only the first row is read. Columns 0 to 3 map to the combos in the same order in which
        ' funcionGuardar adds them, and with no row the combos keep their current values.
        If dr0.Length <> 0 Then
            cmb00.Value = dr0(0)(0)
            cmb01.Value = dr0(0)(1)
            cmb10.Value = dr0(0)(2)
            cmb11.Value = dr0(0)(3)
        End If

        dr0 = dsConfig.opcionesdesktop.Select()
        If dr0.Length <> 0 Then
            ' Any stored value other than "1" unchecks the box.
            If dr0(0)(0) = "1" Then
                chkhabilitarinicio.Checked = True
            Else
                chkhabilitarinicio.Checked = False
            End If
        End If
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        ControlBarraFunciones(PAR_ControlMensajes.BarraControlSalir)
    End Sub


End Class
