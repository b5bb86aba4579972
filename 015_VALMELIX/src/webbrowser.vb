''' <summary>
''' Form that shows the address given to its constructor in an embedded browser, with toolbar
''' buttons to print, reload, go back to that address and close. The address is kept in pLiga so
''' both loading and the home button can reuse it.
''' </summary>
Public Class webbrowser
    Dim pLiga As String
    Dim pObj As Object

    Public Sub New(ByVal pstrLiga As String, ByRef pforma As Object)
        InitializeComponent()
        pLiga = pstrLiga
        pObj = pforma
    End Sub

    Private Sub Frmwebbrowser_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the form and its browser control once it has closed.
        Me.Dispose()
    End Sub

    Private Sub Frmwebbrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Navigation runs asynchronously, so the arrow cursor comes back before the page has
        ' finished loading.
        Me.Cursor = Cursors.WaitCursor
        ' pLiga must be an absolute address; relative or malformed text makes the Uri constructor
        ' throw.
        WebBrowser1.Url = New Uri(pLiga)
        WindowState = FormWindowState.Maximized
        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        Try
            WebBrowser1.Print()
        Catch ex As NotImplementedException
            ' Only this exception is caught; any other printing error still propagates.
            MsgBox("La impresión de la página no está disponible en este equipo")
        End Try
    End Sub

    Private Sub tlbarBtnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnActualizar.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub tlbHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbHome.Click
        ' Goes back to the starting address, whereas refresh reloads whatever page is current.
        WebBrowser1.Navigate(pLiga)
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub
End Class
