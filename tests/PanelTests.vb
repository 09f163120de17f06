''' <summary>
''' Drives the main window's panels through simulated clicks and key presses and checks what becomes
''' visible and what labels say. Each test changes Settings before calling Start, so start-up state
''' such as the lock panel or the kept address lists depends on that order. Some panels change over
''' time or fill after Start returns, so those assertions go through WaitFor instead of being
''' checked at once. The notification panel shows different content depending on the current
''' address, and the password, search and timer panels each accept both Enter and a picture click as
''' input.
''' </summary>
Public Class PanelTests
    Inherits Browser

    <Fact>
    Public Sub Notification_panel_rolls_out_with_the_right_part_and_closes()
        Dim main = Start()
        main.ToolStripButton8.PerformClick()
        Assert.True(main.Panel9.Visible)
        Assert.True(main.Panel25.Visible)
        ' The panel reaches its asserted height of 406 only after a while, so an immediate height
        ' check would fail.
        WaitFor(Function() main.Panel9.Height = 406)
        main.Button16.PerformClick()
        Assert.False(main.Panel9.Visible)
        ' After opening about:notifications the same button shows Panel24 instead of Panel25,
        ' which shows the panel's content depends on the current address.
        Enter(main, "about:notifications")
        main.ToolStripButton8.PerformClick()
        Assert.True(main.Panel24.Visible)
        Assert.False(main.Panel25.Visible)
        Click(main.NotiPlace1)
        Assert.False(main.Panel9.Visible)
    End Sub

    <Fact>
    Public Sub Lock_panel_opens_only_with_the_stored_password()
        ' Both values must be in place before Start, because the lock panel is decided at
        ' start-up.
        Settings.haspass = True
        Settings.userpass = "geheim"
        Dim main = Start()
        Assert.True(main.passpanel.Visible)
        Click(main.PictureBox28)
        Assert.True(main.TextBox4.Visible)
        main.TextBox4.Text = "falsch"
        ' Chr(13) is the Enter key, which submits the typed password.
        Press(main.TextBox4, Chr(13))
        Assert.True(main.passpanel.Visible)
        Assert.True(main.PictureBox26.Visible)
        main.TextBox4.Text = "geheim"
        ' The wrong-password picture goes away as soon as the text changes, before Enter is
        ' pressed again.
        Assert.False(main.PictureBox26.Visible)
        Press(main.TextBox4, Chr(13))
        Assert.False(main.passpanel.Visible)
        ' Locking again returns to the first state: the picture is shown and the text box is
        ' hidden until clicked.
        main.SperrenToolStripMenuItem.PerformClick()
        Assert.True(main.passpanel.Visible)
        Assert.True(main.PictureBox28.Visible)
        Assert.False(main.TextBox4.Visible)
    End Sub

    <Fact>
    Public Sub Search_on_page_says_whether_the_text_is_found()
        Dim main = Start()
        Visit(main, Page("find.html", "Suchseite"), "Suchseite")
        main.SearchOnPageToolStripMenuItem.PerformClick()
        main.TextBox3.Text = "Suchseite"
        Press(main.TextBox3, Chr(13))
        Assert.Equal("""Suchseite"" wurde auf der Seite gefunden.", main.Label35.Text)
        main.TextBox3.Text = "Elefant"
        ' Clicking this picture searches the same way Enter does, and the message quotes whatever
        ' text was searched.
        Click(main.PictureBox14)
        Assert.Equal("""Elefant"" wurde nicht auf der Seite gefunden.", main.Label35.Text)
        Click(main.PictureBox9)
        Assert.False(main.searchpan.Visible)
    End Sub

    <Fact>
    Public Sub Egg_timer_counts_down_then_times_loads_until_escape_stops_them()
        Dim main = Start()
        main.Panel6.Visible = True
        Click(main.Panel8)
        Click(main.Label25)
        Press(main, Keys.Control Or Keys.Oemplus)
        ' One Ctrl+plus leaves the count at 2, so the two Ctrl+minus presses below bring it down
        ' from 2 before Panel13 takes Panel8's place.
        Assert.Equal("2", main.Label25.Text)
        Press(main, Keys.Control Or Keys.OemMinus)
        Press(main, Keys.Control Or Keys.OemMinus)
        Assert.True(main.Panel13.Visible)
        Assert.False(main.Panel8.Visible)
        Tab(main).Navigate(Page("slow.html", "Langsam"))
        ' ChrW(27) is Escape, which must stop the slow page while it is still loading.
        Press(main, ChrW(27))
        Assert.False(Tab(main).IsBusy)
        WaitFor(Function() main.Label47.Text <> "0")
        ' The counter shown must be a multiple of ten.
        Assert.Equal(0, CInt(main.Label47.Text) Mod 10)
    End Sub

    <Fact>
    Public Sub Kept_addresses_and_searches_fill_the_boxes_once_each_at_start()
        Settings.VerlaufAgent.Add("http://elnevio.example/")
        ' The same address is added twice, but the box must hold it only once, so filling it at
        ' start drops repeats.
        Settings.VerlaufAgent.Add("http://elnevio.example/")
        Settings.suchagent.Add("Wetter")
        Dim main = Start()
        WaitFor(Function() main.ToolStripComboBox2.Items.Contains("Wetter"))
        Assert.Equal(1, main.ToolStripComboBox1.Items.Cast(Of String)().Count(Function(item) item = "http://elnevio.example/"))
    End Sub
End Class
