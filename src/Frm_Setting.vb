Public Class Frm_Setting
    Private Sub Frm_Setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lists the skins in the program's s folder by name, without the .ssk extension.
        For Each file As String In System.IO.Directory.GetFiles(System.IO.Path.Combine(Application.StartupPath, "s"), "*.ssk")
            ListBox1.Items.Add(System.IO.Path.GetFileNameWithoutExtension(file))
        Next
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The chosen skin is saved for the next start and applied to the main window now.
        My.Settings.Setting_skin = ListBox1.SelectedItem.ToString
        My.Settings.Save()
        main.skin()
    End Sub
End Class
