Imports System.IO

''' <summary>
''' Each test opens Form1 through the base class, whose constructor has reset every setting, then
''' drives menu items, toolbar buttons and keys. It checks which controls show, what the settings
''' hold and which page the selected tab ends on.
''' </summary>
Public Class MenuTests
    Inherits Browser

    <Fact>
    Public Sub More_button_opens_the_main_menu()
        Dim main = Start()
        main.ToolStripButton5.PerformClick()
        Assert.True(main.MainStrip.Visible)
    End Sub

    <Fact>
    Public Sub Site_toolbar_follows_the_address_and_opens_its_pages()
        Dim main = Start()
        Dim visited As String = ""
        ' Navigating is raised inside Go, in the same call as Navigate, so the handler knows the
        ' item's target at once, before any load runs.
        AddHandler Tab(main).Navigating, Sub(s, e) visited = e.Url.AbsoluteUri
        ' Only the box's text is set and nothing is loaded, so the site toolbar, the lock and the
        ' green colour are expected to follow the text alone.
        main.ToolStripComboBox1.Text = "https://de.wikipedia.org/wiki/Test"
        Assert.True(main.WikipediaToolStripMenuItem.Available)
        Assert.False(main.FacebookStrip.Available)
        Assert.True(main.SecureLock.Available)
        Assert.Equal(Drawing.Color.Green, main.ToolStripComboBox1.ForeColor)
        main.AlleArtikelToolStripMenuItem.PerformClick()
        ' The item is expected to start the plain http address even though the box shows https.
        Assert.Equal("http://de.wikipedia.org/wiki/Spezial:Alle_Seiten", visited)
        ' A plain page that only names the secure scheme gets no lock.
        Visit(main, Site & Path.GetFileName(Page("plain.html", "Schlicht")) & "?from=https://x", "Schlicht")
        Assert.False(main.SecureLock.Available)
    End Sub

    <Fact>
    Public Sub Page_menu_moves_back_forward_home_and_reloads()
        Settings.homepage = Page("home.html", "Startseite")
        Dim main = Start()
        ' The tab's context menu is expected to be ContextMenuStrip2, the menu whose Zurück,
        ' Vorwärts, Aktualisieren and Startseite items are clicked below.
        Assert.Same(main.ContextMenuStrip2, Tab(main).ContextMenuStrip)
        Visit(main, Page("a.html", "Seite A"), "Seite A")
        ' History is now [home, A] with place 1. CanGoBack turned from False to True, Go raised
        ' CanGoBackChanged, and ToolStripButton1 is expected to follow it.
        Assert.True(main.ToolStripButton1.Enabled)
        main.ZurückToolStripMenuItem.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Startseite")
        ' Back sets place to 0 of two entries, so CanGoForward turns True and ToolStripButton2 is
        ' expected to be enabled.
        Assert.True(main.ToolStripButton2.Enabled)
        main.VorwärtsToolStripMenuItem.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Seite A")
        ' Rewriting the file changes only the title on disk. Reload calls Go on the same history
        ' entry and the tick reads the file again, so the new title proves a real reload.
        Page("a.html", "Seite A neu")
        main.AktualisierenToolStripMenuItem.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Seite A neu")
        ' The Startseite item is expected to load the homepage set above.
        main.StartsekToolStripMenuItem.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Startseite")
    End Sub

    <Fact>
    Public Sub Tabs_open_close_restore_and_switch()
        Dim main = Start()
        Visit(main, Page("one.html", "Eins"), "Eins")
        ' Exactly one stored history entry equals the shown address, so one finished load adds it
        ' once.
        Assert.Equal(1, Settings.VerlaufAgent.Cast(Of String)().Count(Function(address) address = main.ToolStripComboBox1.Text))
        main.TabHinzufügenToolStripMenuItem1.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Neuer Tab")
        ' The trace is one tab, then two after adding, one after deleting the new one, and two
        ' again after NewTab.
        main.TabLöschenToolStripMenuItem1.PerformClick()
        main.NewTabToolStripMenuItem.PerformClick()
        Assert.Equal(2, main.TabControl1.TabCount)
        Assert.Equal("Neuer Tab", main.TabControl1.SelectedTab.Text)
        Visit(main, Page("two.html", "Zwei"), "Zwei")
        ' Selecting the first tab is expected to restore its title in the window text. The box
        ' shows the file URI the browser built from the full path, not the path itself.
        main.TabControl1.SelectedIndex = 0
        Assert.Equal("Eins - elnevio", main.Text)
        Assert.Equal(New Uri(Path.Combine(Pages, "one.html")).AbsoluteUri, main.ToolStripComboBox1.Text)
        ' Two tabs close down to one. Closing the last one is expected to leave one tab, so the
        ' count stays 1.
        main.CloseTabToolStripMenuItem.PerformClick()
        Assert.Equal(1, main.TabControl1.TabCount)
        main.CloseTabToolStripMenuItem.PerformClick()
        Assert.Equal(1, main.TabControl1.TabCount)
        ' Restore is expected to reopen the closed Eins tab and load its page again.
        main.RestoreTabToolStripMenuItem.PerformClick()
        Assert.Equal(2, main.TabControl1.TabCount)
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Eins")
    End Sub

    <Fact>
    Public Sub Closing_the_newest_tab_keeps_the_toolbar_in_the_window()
        Dim main = Start()
        ' PerformButtonClick fires the split button's main part, not its drop-down, and is
        ' expected to add and select a tab, which newest captures.
        main.ToolStripSplitButton1.PerformButtonClick()
        Dim newest = main.TabControl1.SelectedTab
        main.TabLöschenToolStripMenuItem1.PerformClick()
        Assert.True(newest.IsDisposed)
        ' Disposing a TabPage disposes its child controls. ToolStrip1 and border must therefore
        ' leave the closed tab and are expected to sit in the tab now selected.
        Assert.Same(main.TabControl1.SelectedTab, main.ToolStrip1.Parent)
        Assert.Same(main.TabControl1.SelectedTab, main.border.Parent)
        main.NewTabToolStripMenuItem.PerformClick()
        main.CloseTabToolStripMenuItem.PerformClick()
        ' The same check holds when the tab is closed through CloseTab instead of TabLöschen.
        Assert.Same(main.TabControl1.SelectedTab, main.ToolStrip1.Parent)
    End Sub

    <Fact>
    Public Sub Switching_to_a_tab_on_a_named_host_shows_its_icon_each_time()
        Dim main = Start()
        main.NewTabToolStripMenuItem.PerformClick()
        ' pages.example is not a local address, so the base class's default proxy, which bypasses
        ' only local ones, sends the request to the test server, which serves the file.
        Visit(main, "http://pages.example/" & Path.GetFileName(Page("named.html", "Benannt")), "Benannt")
        ' Every switch gets the icon and gives its connection back.
        Using icon As New Drawing.Bitmap(16, 16)
            ' A 16 by 16 image is saved where the server serves files. The width check of 16 is
            ' expected to show that the icon came from this file.
            icon.Save(Path.Combine(Pages, "favicon.ico"), Drawing.Imaging.ImageFormat.Png)
        End Using
        Try
            ' Three switches fetch the icon again and again, so an earlier fetch that kept its
            ' connection would hold up a later one beyond the ten seconds allowed.
            For switch As Integer = 1 To 3
                main.TabControl1.SelectedIndex = 0
                ' Clearing the image makes each round prove a fresh fetch. The check runs right
                ' after the switch with no wait, so the fetch is expected to finish while the
                ' selection changes.
                main.ToolStripButton7.Image = Nothing
                Dim started As Date = Date.Now
                main.TabControl1.SelectedIndex = 1
                Assert.InRange((Date.Now - started).TotalSeconds, 0, 10)
                Assert.Equal(16, main.ToolStripButton7.Image.Width)
            Next
        Finally
            ' All tests share the served folder, so the icon is removed even when an assertion
            ' fails.
            File.Delete(Path.Combine(Pages, "favicon.ico"))
        End Try
    End Sub

    <Fact>
    Public Sub Page_menu_items_act_on_the_selected_tab()
        Dim main = Start()
        Visit(main, Page("menu.html", "Menü"), "Menü")
        main.ToolStripMenuItem14.PerformClick()
        ' The source window is expected to show the raw markup, title tag included.
        Assert.Contains("<title>Menü</title>", Forms.Quellcode.TextBox1.Text)
        main.ToolStripMenuItem20.PerformClick()
        ' The report window is expected to carry the tab's address as a file URI.
        Assert.Equal(New Uri(Path.Combine(Pages, "menu.html")).AbsoluteUri, Forms.ReportClient.Label4.Text)
        main.InspectPageToolStripMenuItem.PerformClick()
        Assert.True(Forms.DevTools.Visible)
        main.ToolStripMenuItem22.PerformClick()
        Assert.True(main.searchpan.Visible)
        main.ToolStripMenuItem15.PerformClick()
        ' The base class's closer records each modal window's caption and closes it, so the save
        ' dialog, captioned Save As, is expected as the only entry.
        Assert.Equal({"Save As"}, Dialogs)
        main.ToolStripMenuItem11.PerformClick()
        ' The count must be more than one because the list still holds the Save As entry, so this
        ' item has to add at least one window.
        Assert.True(Dialogs.Count > 1)
        ' Clearing the list makes each following check count only the windows its own item opened.
        Dialogs.Clear()
        main.ToolStripMenuItem13.PerformClick()
        Assert.NotEmpty(Dialogs)
        Dialogs.Clear()
        main.OpenToolStripMenuItem.PerformClick()
        Assert.Single(Dialogs)
    End Sub

    <Fact>
    Public Sub Full_screen_hides_the_bars_and_comes_back()
        Dim main = Start()
        ' Press calls OnKeyDown on the form directly. F11 is expected to remove the border, show
        ' Panel7 and hide ToolStrip1.
        Press(main, Keys.F11)
        Assert.Equal(FormBorderStyle.None, main.FormBorderStyle)
        Assert.True(main.Panel7.Visible)
        Assert.False(main.ToolStrip1.Visible)
        ' Button15 is expected to hide only Panel7. The second F11 must still restore the border
        ' and the toolbar.
        main.Button15.PerformClick()
        Assert.False(main.Panel7.Visible)
        Press(main, Keys.F11)
        Assert.Equal(FormBorderStyle.Sizable, main.FormBorderStyle)
        Assert.True(main.ToolStrip1.Visible)
    End Sub

    <Fact>
    Public Sub Speed_dial_takes_the_address_and_opens_slots_by_key_and_item()
        Dim main = Start()
        Visit(main, Page("fav.html", "Favorit"), "Favorit")
        ' Adding to favourites is expected to store the shown address in L1, the first slot.
        main.ZuFavoritenHinzufügenToolStripMenuItem.PerformClick()
        Assert.Equal(main.ToolStripComboBox1.Text, Settings.L1)
        Settings.L2 = Page("zwei.html", "Slot zwei")
        Settings.L3 = Page("drei.html", "Slot drei")
        ' L2 and L3 are written after Start, so the slots are expected to be read when used.
        ' Ctrl+2 opens slot two.
        Press(main, Keys.Control Or Keys.D2)
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Slot zwei")
        ' ToolStripMenuItem4 is expected to open slot three.
        main.ToolStripMenuItem4.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Slot drei")
        main.SchnellzugriffeToolStripMenuItem.PerformClick()
        Dim dial = Forms.Favoriten
        Assert.Equal(Settings.L1, dial.L1.Text)
        ' X2 is expected to empty slot 2. P2 then fills it with the shown address, which is slot
        ' three's page at this point.
        Click(dial.X2)
        Assert.Equal("", Settings.L2)
        Click(dial.P2)
        Assert.Equal(main.ToolStripComboBox1.Text, Settings.L2)
        ' Clicking L1 opens its address and is expected to close the speed-dial window, hence the
        ' IsDisposed check.
        Click(dial.L1)
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Favorit")
        Assert.True(dial.IsDisposed)
    End Sub

    <Fact>
    Public Sub A_full_speed_dial_opens_the_speed_dial_window()
        Dim main = Start()
        ' With all nine slots filled there is no free slot, so adding a bookmark is expected to
        ' open the speed-dial window instead.
        For slot As Integer = 1 To 9
            Settings("L" & slot) = "x"
        Next
        main.AddBookmarkToolStripMenuItem.PerformClick()
        Assert.True(Forms.Favoriten.Visible)
    End Sub

    <Fact>
    Public Sub Incognito_window_keeps_no_history()
        ' smartbox is switched off before Start, so the last check takes the path for entered
        ' addresses rather than searches.
        Settings.smartbox = False
        Dim main = Start()
        ' History and search lists are taken before the incognito window opens so they can be
        ' compared afterwards.
        Dim history As Integer = Settings.VerlaufAgent.Count
        Dim searches As String() = Settings.suchagent.Cast(Of String)().ToArray()
        ' Ctrl+Shift+N is expected to open a second Form1 flagged Incognito. Single fails when
        ' there is none or more than one.
        Press(main, Keys.Control Or Keys.Shift Or Keys.N)
        Dim secret = Application.OpenForms.OfType(Of elnevio.Form1)().Single(Function(f) f.Incognito)
        WaitFor(Function() Not Tab(secret).IsBusy AndAlso Tab(secret).Url IsNot Nothing)
        Enter(secret, Page("secret.html", "Geheim"))
        WaitFor(Function() secret.Text = "Geheim - elnevio (Incognito)")
        ' The visited address must appear neither in the incognito box's drop-down list nor in the
        ' stored history or search lists.
        Assert.DoesNotContain(New Uri(Path.Combine(Pages, "secret.html")).AbsoluteUri, secret.ToolStripComboBox1.Items.Cast(Of String)())
        Assert.Equal(history, Settings.VerlaufAgent.Count)
        Assert.Equal(searches, Settings.suchagent.Cast(Of String)())
        ' Without the smartbox the normal window keeps the entered address, not the search box's text.
        main.ToolStripComboBox2.Text = "Suche"
        Enter(main, Site & Path.GetFileName(Page("open.html", "Offen")))
        ' Exactly one entry, the typed address, is expected to be appended, so the normal window
        ' still records what the incognito one did not.
        Assert.Equal(searches.Append(Site & "open.html"), Settings.suchagent.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Other_windows_open_from_their_items()
        Dim main = Start()
        main.StoreToolStripMenuItem.PerformClick()
        Assert.True(Forms.AppLauncher.Visible)
        ' A closed form is disposed, and My.Forms then returns a new instance, so the second item
        ' must open the launcher again.
        Forms.AppLauncher.Close()
        main.TestToolStripMenuItem.PerformClick()
        Assert.True(Forms.AppLauncher.Visible)
        main.FavoritenToolStripMenuItem1.PerformClick()
        Assert.True(Forms.Favoriten.Visible)
        main.USERToolStripMenuItem.PerformClick()
        ' The user item is expected to open the settings window on its PanSet panel.
        Assert.True(Forms.Settings.PanSet.Visible)
        main.ToolStripComboBox2.Text = "Suchen"
        main.ToolStripComboBox2.PerformClick()
        ' Clicking the search box is expected to clear its text.
        Assert.Equal("", main.ToolStripComboBox2.Text)
    End Sub
End Class
