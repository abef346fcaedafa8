''' <summary>
''' Shows the application's title and version, read from its assembly info when the form loads, and
''' closes when OK is clicked.
''' </summary>
Public Class Info

    Private Sub Info_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelTitel.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Close()
    End Sub

End Class
