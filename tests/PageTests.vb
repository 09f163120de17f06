Imports System.IO

Public Class PageTests
    Inherits Browser

    <Fact>
    Public Sub A_finished_load_shows_title_address_and_keeps_history()
        Dim main = Start()
        Page("done.html", "Fertig geladen")
        main.ToolStripComboBox1.Text = Site & "done.html"
        main.ToolStripButton3.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Fertig geladen")
        Assert.Equal("Fertig geladen - elnevio", main.Text)
        Assert.Equal(Site & "done.html", main.ToolStripComboBox1.Text)
        Assert.Contains(Site & "done.html", main.ToolStripComboBox1.Items.Cast(Of String)())
        Assert.Contains(Site & "done.html", Settings.VerlaufAgent.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub A_speed_dial_address_opens_its_slot()
        Settings.L3 = Page("slot.html", "Slot drei")
        Dim main = Start()
        Tab(main).Navigate("about:fav3")
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Slot drei")
    End Sub

    <Fact>
    Public Sub An_unreachable_address_shows_the_error_page()
        Dim main = Start()
        Enter(main, Site & "missing.html")
        WaitFor(Function() main.TabControl1.SelectedTab.ImageIndex = 2)
        Assert.Contains("Die Seite konnte nicht geladen werden.", Tab(main).DocumentText)
        Assert.Contains("404", main.Label78.Text)
    End Sub

    <Fact>
    Public Sub Loading_shows_the_share_done_in_the_progress_bar()
        Dim main = Start()
        Dim widths As New List(Of Integer)
        AddHandler Tab(main).ProgressChanged, Sub(s, e) widths.Add(If(main.ladebalken.Visible, main.ladebalken.Width, -1))
        Visit(main, Page("bar.html", "Balken"), "Balken")
        Assert.Equal({CInt(main.border.Width * 0.1), -1}, widths)
    End Sub

    <Fact>
    Public Sub A_listed_site_is_blocked_with_a_notice()
        Dim main = Start()
        Visit(main, Page("before.html", "Vorher"), "Vorher")
        main.ToolStripComboBox1.Text = "http://stop-sign.com/"
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Neuer Tab")
        Assert.Equal("about:blank", Tab(main).Url.AbsoluteUri)
        Assert.NotNull(main.NotiPlace1.Image)
    End Sub

    <Fact>
    Public Sub A_download_asks_where_to_save_it()
        File.WriteAllBytes(Path.Combine(Pages, "setup.zip"), {1, 2, 3})
        Dim main = Start()
        Tab(main).Navigate(Site & "setup.zip")
        WaitFor(Function() Dialogs.Count = 1)
    End Sub

    <Fact>
    Public Sub Search_box_searches_with_the_chosen_engine()
        Settings.searchengine = "Bing"
        Dim main = Start()
        Dim visited As String = ""
        AddHandler Tab(main).Navigating, Sub(s, e) visited = e.Url.AbsoluteUri
        main.ToolStripComboBox2.Text = "Größe über"
        Press(main.ToolStripComboBox2.ComboBox, Chr(13))
        Assert.Equal("http://www.bing.com/search?q=Groesse+ueber&go=&qs=n&sk=&sc=8-8&form=QBLH&filt=all", visited)
    End Sub

    <Fact>
    Public Sub Source_window_shows_the_page_source()
        Dim main = Start()
        Tab(main).Navigate(Page("source.html", "Quelle"))
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Quelle")
        Forms.Quellcode.Show()
        Assert.Equal(File.ReadAllText(Path.Combine(Pages, "source.html")), Forms.Quellcode.TextBox1.Text)
    End Sub
End Class

Public Class EmptySlotTests
    Inherits Browser

    <Fact>
    Public Sub An_empty_speed_dial_slot_says_so_and_opens_the_homepage()
        Settings.homepage = Page("home.html", "Startseite")
        Dim main = Start()
        Tab(main).Navigate("about:fav5")
        WaitFor(Function() Dialogs.Contains("Sie müssen erst eine Website für diesen Schnellzugriff einstellen."))
        WaitFor(Function() Not Tab(main).IsBusy)
        Assert.Equal("Startseite", main.TabControl1.SelectedTab.Text)
    End Sub
End Class
