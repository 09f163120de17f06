''' <summary>
''' Shows the running version and whether the update server serves a newer one.
''' </summary>
Public Class Form29

    ''' <summary>
    ''' True when the served text is a version newer than the running one.
    ''' </summary>
    Friend Shared Function IsNewer(ByVal served As String) As Boolean
        Dim newest As Version = Nothing
        Return Version.TryParse(served.Trim(), newest) AndAlso newest > My.Application.Info.Version
    End Function

    Private Sub Form29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Version " & My.Application.Info.Version.ToString()
        Try
            Dim served As String = New Net.WebClient().DownloadString("http://updates.example/browser/Strings/updatestring.txt")
            Dim newer As Boolean = IsNewer(served)
            If newer And My.Settings.IsEnglish Then
                Label2.Text = "A newer version is available: " & served.Trim()
            ElseIf newer Then
                Label2.Text = "Eine neuere Version ist verfügbar: " & served.Trim()
            ElseIf My.Settings.IsEnglish Then
                Label2.Text = "elnevio is up to date."
            Else
                Label2.Text = "elnevio ist auf dem neuesten Stand."
            End If
        Catch ex As Exception
            If My.Settings.IsEnglish Then
                Label2.Text = "The update server cannot be reached."
            Else
                Label2.Text = "Der Update-Server ist nicht erreichbar."
            End If
        End Try
    End Sub
End Class
