''' <summary>
''' Welcome screen: on load its label text comes from a project resource, and its button hides this
''' form and shows Form1.
''' </summary>
Public Class Form3

    Private Sub Welcome_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Welcome_Button.Click

        Hide()
        Form1.Show()

    End Sub

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label1.Text = My.Resources.Opening_Screen
    End Sub
End Class
