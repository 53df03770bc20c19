''' <summary>
''' Shows the result that Hauptform copies onto it, prints its client area once as it stands on
''' screen to the default printer and closes, so that the ShowDialog call returns.
''' </summary>
Public Class Druckform

    Dim bild As Bitmap

    ''' <summary>
    ''' Shown is raised only once per instance, but the default instance is shown for every print.
    ''' The timer gives the form time to paint before it is copied from the screen.
    ''' </summary>
    Private Sub Druckform_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            Timer1.Start()
        End If
    End Sub

    ''' <summary>
    ''' Control.DrawToBitmap paints no child controls under Mono, so the page is copied from the
    ''' screen.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        bild = New Bitmap(ClientSize.Width, ClientSize.Height)
        Using g As Graphics = Graphics.FromImage(bild)
            g.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)
        End Using
        PrintDocument1.Print()
        bild.Dispose()
        Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(bild, e.MarginBounds.Location)
    End Sub
End Class
