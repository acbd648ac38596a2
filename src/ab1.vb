''' <summary>
''' About box: on load it shows the application title in the caption and title label, and the
''' version to three parts, such as "Version 1.6.0"; OK closes it.
''' </summary>
Public Class ab1

    Private Sub ab1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        LabelTitle.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString(3)
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
