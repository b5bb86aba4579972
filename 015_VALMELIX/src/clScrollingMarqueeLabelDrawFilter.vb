Imports Infragistics.Win
Imports Infragistics.Win.Misc

''' <summary>
''' Draw filter that scrolls an UltraLabel's text across the label like a marquee (documentoAvisoArribo
''' shows its cancellation warning with it). A timer moves the text one step every tick and waits
''' PauseTime milliseconds when a full pass has been shown.
''' </summary>
Public Class clScrollingMarqueeLabelDrawFilter
    Implements IUIElementDrawFilter

    Private ReadOnly gLabel As UltraLabel
    Private WithEvents gTimer As New Timer()
    Private gOffset As Integer = 0
    Private gPausa As Integer = 0

    ''' <summary>True moves the text to the left, False to the right.</summary>
    Public Property ScrollLeft As Boolean = True
    ''' <summary>Milliseconds the text stays still after each full pass.</summary>
    Public Property PauseTime As Integer = 0

    Public Sub New(ByVal pLabel As UltraLabel)
        gLabel = pLabel
        gTimer.Interval = 30
    End Sub

    Public Sub StartScrolling()
        gOffset = 0
        gPausa = 0
        gTimer.Start()
    End Sub

    Public Sub StopScrolling()
        gTimer.Stop()
        gOffset = 0
        gLabel.Invalidate()
    End Sub

    Private Sub gTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles gTimer.Tick
        If gPausa > 0 Then
            gPausa -= gTimer.Interval
            Return
        End If
        gOffset += 2
        Dim lintAncho As Integer = TextRenderer.MeasureText(gLabel.Text, gLabel.Font).Width + gLabel.Width
        If gOffset >= lintAncho Then
            gOffset = 0
            gPausa = PauseTime
        End If
        gLabel.Invalidate()
    End Sub

    ''' <summary>Paints the label's text shifted by the current offset; the label's own painting is skipped.</summary>
    Public Function DrawElement(ByVal control As Control, ByVal e As PaintEventArgs) As Boolean Implements IUIElementDrawFilter.DrawElement
        Dim lintTexto As Integer = TextRenderer.MeasureText(gLabel.Text, gLabel.Font).Width
        Dim x As Integer = If(ScrollLeft, gLabel.Width - gOffset, gOffset - lintTexto)
        e.Graphics.Clear(If(gLabel.BackColor.IsEmpty, SystemColors.Control, gLabel.BackColor))
        TextRenderer.DrawText(e.Graphics, gLabel.Text, gLabel.Font, New Point(x, Math.Max(0, (gLabel.Height - gLabel.Font.Height) \ 2)), gLabel.ForeColor)
        Return True
    End Function

End Class
