Imports System.IO

''' <summary>
''' Each test opens Form1 and loads pages from the served folder or as local files. It checks what
''' the form makes of the browser's events: title, address and history, progress bar, error page,
''' blocking notice, new tabs, downloads and searches.
''' </summary>
Public Class PageTests
    Inherits Browser

    <Fact>
    Public Sub A_finished_load_shows_title_address_and_keeps_history()
        Dim main = Start()
        Page("done.html", "Fertig geladen")
        main.ToolStripComboBox1.Text = Site & "done.html"
        ' The address is typed without Enter and ToolStripButton3 starts the load, so this test
        ' covers the button path.
        main.ToolStripButton3.PerformClick()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Fertig geladen")
        Assert.Equal("Fertig geladen - elnevio", main.Text)
        Assert.Equal(Site & "done.html", main.ToolStripComboBox1.Text)
        Assert.Contains(Site & "done.html", main.ToolStripComboBox1.Items.Cast(Of String)())
        ' The finished address must be in the box's list and in the stored history, VerlaufAgent.
        Assert.Contains(Site & "done.html", Settings.VerlaufAgent.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub A_speed_dial_address_opens_its_slot()
        Settings.L3 = Page("slot.html", "Slot drei")
        Dim main = Start()
        ' about:fav3 goes to the tab directly and is expected to be turned into the address held
        ' in L3.
        Tab(main).Navigate("about:fav3")
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Slot drei")
    End Sub

    <Fact>
    Public Sub An_unreachable_address_shows_the_error_page()
        Dim main = Start()
        ' missing.html is not in the served folder. The shown browser turns the 404 into an Error
        ' event whose message is expected in Label78, next to the form's error page.
        Enter(main, Site & "missing.html")
        WaitFor(Function() main.TabControl1.SelectedTab.ImageIndex = 2)
        Assert.Contains("Die Seite konnte nicht geladen werden.", Tab(main).DocumentText)
        Assert.Contains("404", main.Label78.Text)
    End Sub

    <Fact>
    Public Sub Loading_shows_the_share_done_in_the_progress_bar()
        Dim main = Start()
        Dim widths As New List(Of Integer)
        ' Each ProgressChanged records the bar's width, or -1 when the bar is hidden. The handler
        ' is added after Start, so it runs after any handler the form attached to the tab earlier.
        AddHandler Tab(main).ProgressChanged, Sub(s, e) widths.Add(If(main.ladebalken.Visible, main.ladebalken.Width, -1))
        Visit(main, Page("bar.html", "Balken"), "Balken")
        ' The browser raises progress twice per load, first 0.1 and then 1. At 0.1 the bar is
        ' expected to be a tenth of border's width, so 500 pixels give 50, and at 1 it is expected
        ' to be hidden.
        Assert.Equal({CInt(main.border.Width * 0.1), -1}, widths)
    End Sub

    <Fact>
    Public Sub A_listed_site_is_blocked_with_a_notice()
        Dim main = Start()
        Visit(main, Page("before.html", "Vorher"), "Vorher")
        ' Only the text is set, with no Enter. The form is expected to block the listed site on
        ' the text alone, blank the tab and fill the first notice slot.
        main.ToolStripComboBox1.Text = "http://stop-sign.com/"
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Neuer Tab")
        Assert.Equal("about:blank", Tab(main).Url.AbsoluteUri)
        Assert.NotNull(main.NotiPlace1.Image)
        ' A site the engine finds in a background tab blanks that tab, not the one shown.
        Visit(main, Page("back.html", "Hinten"), "Hinten")
        Dim background = Tab(main)
        main.NewTabToolStripMenuItem.PerformClick()
        Visit(main, Page("front.html", "Vorne"), "Vorne")
        ' Raise invokes the event's backing field because the browser never raises
        ' DangerousSiteDetected itself. The notice is expected in the second slot because the
        ' first is already taken.
        Raise(background, "DangerousSiteDetected", EventArgs.Empty)
        WaitFor(Function() Not background.IsBusy AndAlso background.Url.AbsoluteUri = "about:blank")
        Assert.Equal("Vorne", main.TabControl1.SelectedTab.Text)
        Assert.NotNull(main.NotiPlace2.Image)
    End Sub

    <Fact>
    Public Sub A_new_window_request_opens_a_tab_with_the_settings()
        Dim main = Start()
        Dim opener = Tab(main)
        ' The request carries a local file path. The form is expected to open it in a new tab and
        ' select that tab.
        Raise(opener, "NewWindowRequest", New WebKit.NewWindowRequestEventArgs With {.Url = Page("window.html", "Fenster")})
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Fenster")
        Dim opened = Tab(main)
        Assert.NotSame(opener, opened)
        ' All five flags must be on in the new tab.
        Assert.True(opened.AllowCookies And opened.UseJavaScript And opened.Preferences.AllowPlugins And opened.Preferences.UseCache And opened.Preferences.LoadImages)
    End Sub

    <Fact>
    Public Sub A_download_is_saved_where_the_user_chooses()
        ' A zip is not text, so its bytes reach DownloadBegin only if the form has set
        ' AllowDownloads on the tab. The form is expected to save them to SaveFileDialog1's file.
        File.WriteAllBytes(Path.Combine(Pages, "setup.zip"), {1, 2, 3})
        Dim main = Start()
        main.SaveFileDialog1.FileName = Path.Combine(Pages, "saved.zip")
        ' Any earlier file is deleted so that it cannot pass the byte check.
        File.Delete(main.SaveFileDialog1.FileName)
        ' Accept makes the closer press the save dialog's default button instead of closing the
        ' dialog.
        Accept = True
        Tab(main).Navigate(Site & "setup.zip")
        WaitFor(Function() Dialogs.Count = 1)
        Assert.Equal({1, 2, 3}, File.ReadAllBytes(main.SaveFileDialog1.FileName))
    End Sub

    <Fact>
    Public Sub Search_box_searches_with_the_chosen_engine()
        Settings.searchengine = "Bing"
        Dim main = Start()
        Dim visited As String = ""
        AddHandler Tab(main).Navigating, Sub(s, e) visited = e.Url.AbsoluteUri
        ' Bing is chosen before Start. The expected address shows how "Größe über" becomes
        ' "Groesse+ueber": ö and ü are written as oe and ue, ß as ss, and the space as +.
        main.ToolStripComboBox2.Text = "Größe über"
        ' Chr(13) goes through OnKeyPress, unlike the base class's Enter, which calls OnKeyDown.
        Press(main.ToolStripComboBox2.ComboBox, Chr(13))
        Assert.Equal("http://www.bing.com/search?q=Groesse+ueber&go=&qs=n&sk=&sc=8-8&form=QBLH&filt=all", visited)
        ' Reserved characters are encoded, by Enter, by the search button and by the address box.
        Const Wanted As String = "http://www.bing.com/search?q=Q%26A+%231&go=&qs=n&sk=&sc=8-8&form=QBLH&filt=all"
        ' In the wanted address & becomes %26, # becomes %23 and the space becomes +, so "Q&A #1"
        ' stays a single query value.
        main.ToolStripComboBox2.Text = "Q&A #1"
        Press(main.ToolStripComboBox2.ComboBox, Chr(13))
        Assert.Equal(Wanted, visited)
        Settings.smartbox = False
        main.ToolStripComboBox2.Text = "Q&A #1"
        main.ToolStripButton6.PerformClick()
        Assert.Equal(Wanted, visited)
        Settings.smartbox = True
        ' visited is cleared so a value left by the search button cannot pass the address-box
        ' check.
        visited = ""
        Enter(main, "Q&A #1")
        Assert.Equal(Wanted, visited)
    End Sub

    <Fact>
    Public Sub Source_window_shows_the_page_source()
        Dim main = Start()
        Tab(main).Navigate(Page("source.html", "Quelle"))
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Quelle")
        Forms.Quellcode.Show()
        ' The source window, shown after the load, is expected to hold the file's text exactly as
        ' it is on disk.
        Assert.Equal(File.ReadAllText(Path.Combine(Pages, "source.html")), Forms.Quellcode.TextBox1.Text)
    End Sub
End Class

''' <summary>
''' Checks that an empty speed-dial slot warns once and falls back to the homepage in every way a
''' tab can be created.
''' </summary>
Public Class EmptySlotTests
    Inherits Browser

    <Fact>
    Public Sub An_empty_speed_dial_slot_says_so_once_and_opens_the_homepage()
        Settings.homepage = Page("home.html", "Startseite")
        Dim main = Start()
        ' once clears the dialog list, asks the selected tab for slot L5 and waits for the
        ' homepage. It then lets the loop run 300 ms more, so a second message shown late would
        ' still be recorded, and exactly one message is expected.
        Dim once = Sub()
                       Dialogs.Clear()
                       Tab(main).Navigate("about:fav5")
                       WaitFor(Function() main.TabControl1.SelectedTab.Text = "Startseite" AndAlso Not Tab(main).IsBusy)
                       Settle()
                       Assert.Equal({"Sie müssen erst eine Website für diesen Schnellzugriff einstellen."}, Dialogs)
                   End Sub
        ' In the first tab, and in tabs from the menu, the split button and a page's new window.
        once()
        main.NewTabToolStripMenuItem.PerformClick()
        once()
        main.ToolStripSplitButton1.PerformButtonClick()
        once()
        ' The new tab is expected to be selected at once, because once acts on whichever tab is
        ' selected.
        Raise(Tab(main), "NewWindowRequest", New WebKit.NewWindowRequestEventArgs With {.Url = "about:blank"})
        once()
    End Sub
End Class
