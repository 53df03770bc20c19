''' <summary>
''' Its only handler closes the form when Schliessen_Button is clicked.
''' </summary>
Public Class Hilfedialog

    Private Sub Schliessen_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schliessen_Button.Click
        Close()
    End Sub
End Class
