Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The program is named as the main window's title names it.
        Label1.Text = main.Text
        Label2.Text = "نسخه " & My.Application.Info.Version.ToString
    End Sub
End Class
