' A lookup picker form: the constructor stores the calling form, the kind of catalog to show and
' the kind of caller. On load, the grid is bound read-only to the table that matches that kind.
' Double-clicking a row copies its values into the caller's controls, chosen by both kinds, and
' then the form closes.
Imports Infragistics.Win.UltraWinGrid

Public Class ConsultasBusquedas

    Public fpadre As Object
    Public tipo As String, forma As String
    ''' <summary>
    ''' fpadre is late bound, so members such as txtbuque are resolved at run time and must exist on
    ''' the passed form. pTIPO and pForma must not be Nothing, since Equals is called on them.
    ''' </summary>
    Public Sub New(ByRef mdi As Object, ByRef pTIPO As String, ByVal pForma As String)
        MyBase.New()
        fpadre = mdi
        tipo = pTIPO
        forma = pForma
        InitializeComponent()
    End Sub

    Private Sub FrmBusquedas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' If tipo matches none of the three values, DataSource stays unset and the grid is empty.
        If tipo.Equals("BUQUES") Then
            gridDG_BUQUES.DataSource = FPrincipal.DS_CATALOGOS.BUQUES
        End If
        If tipo.Equals("PUERTOS") Then
            gridDG_BUQUES.DataSource = FPrincipal.DS_CATALOGOS.PUERTOS
        End If
        If tipo.Equals("VIAJES") Then
            ' Trips come from the caller's own dataset, not from the shared catalog.
            gridDG_BUQUES.DataSource = fpadre.Ds_Atraq.Atracados_Filtro
        End If

        gridDG_BUQUES.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        gridDG_BUQUES.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        gridDG_BUQUES.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

    End Sub

    Private Sub DG_BUQUES_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridDG_BUQUES.DoubleClickRow
        Dim vid As String = "0"
        If forma.Equals("SOLENTRADA") Then
            If tipo.Equals("BUQUES") Then
                fpadre.txtbuque.Text = gridDG_BUQUES.ActiveRow.Cells("BUQUE").Text
                fpadre.txtnombreBuque.Text = gridDG_BUQUES.ActiveRow.Cells("DESC_BUQUE").Text
            ElseIf tipo.Equals("PUERTOS") Then
                fpadre.txtPuerto.Text = gridDG_BUQUES.ActiveRow.Cells("PUERTO").Text
                fpadre.txtNombrePuerto.Text = gridDG_BUQUES.ActiveRow.Cells("NOM_PUERTO").Text
            ElseIf tipo.Equals("VIAJES") Then
                ' Val turns "12x" into 12 and non-numeric text into 0.
                fpadre.gintvalor = Val(gridDG_BUQUES.ActiveRow.Cells("vid").Text)
            End If
        End If

        If forma.Equals("RECTIFICACION") Then
            If tipo.Equals("BUQUES") Then
                fpadre.txtbuque.Text = gridDG_BUQUES.ActiveRow.Cells("BUQUE").Text
                fpadre.txtnombreBuque.Text = gridDG_BUQUES.ActiveRow.Cells("DESC_BUQUE").Text
            Else
                fpadre.txtPuerto.Text = gridDG_BUQUES.ActiveRow.Cells("PUERTO").Text
                fpadre.txtNombrePuerto.Text = gridDG_BUQUES.ActiveRow.Cells("NOM_PUERTO").Text
            End If
        End If

        ' Closes even when no branch matched.
        Me.Close()
    End Sub

    Private Sub DG_BUQUES_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles gridDG_BUQUES.InitializeLayout
    End Sub

End Class
