''' <summary>
''' Checks the about: commands typed into Form1's address box through the base class's Enter. Each
''' command is judged by what it leaves behind: a reply in the box, a menu item shown, windows
''' opened or the next notification slot filled. The base class sends web requests through a proxy
''' to the local test server, where about:myip is expected to answer 127.0.0.1. The offline test
''' points the proxy at port 1 instead, presses ToolStripButton3 as well, and expects two recorded
''' dialogs with the command left in the box. Finally restores the proxy so later tests reach the
''' server.
''' </summary>
Public Class AboutTests
    Inherits Browser

    <Fact>
    Public Sub About_commands_answer_in_the_address_box()
        Dim main = Start()
        Enter(main, "about:time")
        Assert.Equal("Wir haben doch Zeit...", main.ToolStripComboBox1.Text)
        Enter(main, "about:dolan")
        Assert.True(main.RaeportBogsToolStripMenuItem.Available)
        Enter(main, "about:myip")
        Assert.Equal("127.0.0.1", main.ToolStripComboBox1.Text)
    End Sub

    <Fact>
    Public Sub About_myip_without_a_network_says_so()
        Dim main = Start()
        Dim working As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:1/")
        Try
            Enter(main, "about:myip")
            main.ToolStripButton3.PerformClick()
        Finally
            Net.WebRequest.DefaultWebProxy = working
        End Try
        Assert.Equal(2, Dialogs.Count)
        Assert.Equal("about:myip", main.ToolStripComboBox1.Text)
    End Sub

    <Fact>
    Public Sub About_commands_open_their_windows()
        Dim main = Start()
        Enter(main, "about:dev")
        Enter(main, "about:nyan")
        Enter(main, "about:faces")
        Enter(main, "about:doge")
        Assert.True(Forms.DevTools.Visible)
        Assert.True(Forms.Form23.Visible)
        Assert.True(Forms.lenny.Visible)
        Assert.True(Forms.doge.Visible)
    End Sub

    <Fact>
    Public Sub About_notifications_fills_the_next_slot()
        Dim main = Start()
        Enter(main, "about:notifications")
        Enter(main, "about:notifications")
        Assert.Equal("2", main.ToolStripButton8.Text)
        Assert.NotNull(main.NotiPlace2.Image)
        Assert.Null(main.NotiPlace3.Image)
    End Sub
End Class
