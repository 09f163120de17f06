Imports System.IO

Public Class SettingsTests
    Inherits Browser

    <Fact>
    Public Sub Settings_about_and_history_pages_open_with_their_content()
        ' An entry kept before Start has to turn up in the history list after it loads.
        Settings.VerlaufAgent.Add("http://elnevio.example/alt")
        Dim main = Start()
        main.MehrToolStripMenuItem.PerformClick()
        ' Forms.Settings is one window, and the main window's menu items switch which of its
        ' panels is shown, one at a time.
        Dim window = Forms.Settings
        Assert.True(window.PanSet.Visible)
        Assert.Equal("Einstellungen", window.Text)
        main.ÜberToolStripMenuItem.PerformClick()
        Assert.True(window.PanAbout.Visible)
        Assert.False(window.PanSet.Visible)
        Assert.Equal(324, window.PictureBox1.Left)
        Assert.StartsWith("Version ", window.Label10.Text)
        main.VerlaufToolStripMenuItem.PerformClick()
        Assert.True(window.PanHistory.Visible)
        ' The history list fills in the background, and LoadingHistory hides once it is done, so
        ' checking the list earlier would race.
        WaitFor(Function() Not window.LoadingHistory.Visible)
        Assert.Contains("http://elnevio.example/alt", window.ListBox1.Items.Cast(Of String)())
        Click(window.Label1)
        Assert.True(window.PanSet.Visible)
        Assert.False(window.PanHistory.Visible)
    End Sub

    <Fact>
    Public Sub A_switch_flips_its_setting_and_its_picture()
        Dim main = Start()
        main.MehrToolStripMenuItem.PerformClick()
        Dim window = Forms.Settings
        ' Keeping the old image lets NotSame check that the picture was swapped for another
        ' object, not only redrawn.
        Dim before = window.PictureBox37.Image
        Click(window.PictureBox37)
        Assert.False(Settings.cookie)
        Assert.NotSame(before, window.PictureBox37.Image)
        Click(window.Label49)
        Assert.False(Settings.UseSmartBrowse)
        window.Button24.PerformClick()
        Assert.False(Settings.usecache)
        Assert.Equal("Aus", window.Button24.Text)
    End Sub

    <Fact>
    Public Sub Engine_homepage_name_and_password_are_kept_and_used_by_the_browser()
        Dim main = Start()
        Visit(main, Page("liked.html", "Lieblingsseite"), "Lieblingsseite")
        main.MehrToolStripMenuItem.PerformClick()
        Dim window = Forms.Settings
        window.ComboBox1.SelectedItem = "DuckDuckGo"
        window.Button25.PerformClick()
        window.Button18.PerformClick()
        ' Whatever Answer holds when Button20 is clicked becomes the username, as the assertion
        ' below shows; the same holds for the password with Button21.
        Answer = "Anna"
        window.Button20.PerformClick()
        Answer = "geheim"
        window.Button21.PerformClick()
        Assert.Equal("DuckDuckGo", Settings.searchengine)
        Assert.Equal("Anna", Settings.username)
        Assert.True(Settings.haspass)
        Assert.True(main.SperrenToolStripMenuItem.Enabled)

        Dim visited As String = ""
        ' Each navigation overwrites visited, so it holds the address of the latest one.
        AddHandler Tab(main).Navigating, Sub(s, e) visited = e.Url.AbsoluteUri
        Enter(main, "grüne wiese")
        ' The engine choice shapes the query: "grüne wiese" becomes "gruene+wiese", with ü written
        ' as ue and the space as a plus.
        Assert.Equal("http://duckduckgo.com/?q=gruene+wiese", visited)
        main.StartseiteToolStripMenuItem.PerformClick()
        ' The home page is liked.html, the page that was open while the settings were saved.
        Assert.Equal(New Uri(Path.Combine(Pages, "liked.html")).AbsoluteUri, visited)

        ' Starting a new main window after disposing the old one shows that name and password
        ' outlast the first window.
        main.Dispose()
        Dim again = Start()
        Assert.Equal("Anna", again.USERToolStripMenuItem.Text)
        Assert.True(again.passpanel.Visible)
        Click(again.PictureBox28)
        again.TextBox4.Text = "geheim"
        ' PictureBox27 submits the password just as Enter does.
        Click(again.PictureBox27)
        Assert.False(again.passpanel.Visible)
        ' The settings window obtained before the restart still works, and removing the password
        ' disables the lock item on the new window.
        window.Button22.PerformClick()
        Assert.False(again.SperrenToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub Clearing_the_history_empties_it_everywhere()
        Settings.VerlaufAgent.Add("http://elnevio.example/weg")
        Settings.suchagent.Add("weg")
        Dim main = Start()
        ' Waiting until the search box has filled keeps that background fill from adding entries
        ' back after the clear.
        WaitFor(Function() main.ToolStripComboBox2.Items.Count > 0)
        main.VerlaufToolStripMenuItem.PerformClick()
        Dim window = Forms.Settings
        WaitFor(Function() Not window.LoadingHistory.Visible)
        Click(window.Label1)
        ' One button clears both kept lists as well as the history list and the address box.
        window.Button23.PerformClick()
        Assert.Empty(Settings.VerlaufAgent)
        Assert.Empty(Settings.suchagent)
        Assert.Empty(window.ListBox1.Items)
        Assert.Empty(main.ToolStripComboBox1.Items)
    End Sub
End Class
