''' <summary>
''' First-run screen: asks the user name and the language, which nothing else sets.
''' </summary>
Public Class startup

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.username = TextBox1.Text
        My.Settings.IsEnglish = (ComboBox1.SelectedIndex = 1)
        My.Settings.StartUpChecker = False
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
