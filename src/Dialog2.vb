''' <summary>
''' Fills the title and version labels from the application's assembly info when loaded, and closes
''' on the OK button.
''' </summary>
Public Class Dialog2

    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelTitel.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Close()
    End Sub
End Class
