''' <summary>
''' Fills the title label and a "Version "-prefixed version label from the running application's
''' assembly information when the form loads.
''' </summary>
Public Class InfoForm

    Private Sub InfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
