' Runs the search box, opens and closes tabs, handles window closing, resizing and full-screen
' mode, and forwards several menu commands to the current page. Nearly every action reaches the
' page the same way: control 0 of TabControl1.SelectedTab is cast to WebKitBrowser, so each tab
' page must hold its browser as its first control. New tabs get a browser wired to the form's
' shared handlers and set up from My.Settings, and tabCount follows the page count so that the
' next page can be added and selected by that number. Searches from the button or the Enter key
' rewrite the box text in place and send the current tab to the engine named in
' My.Settings.searchengine. Closing the window either hides it to the tray or saves the settings,
' depending on keeprun and shutter.
Imports System.Media
Imports System.Net
Imports System.IO
Imports System.Security.Permissions
Imports System.Security.Cryptography
Imports WebKit

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tray icon used by FormClosing: it is made visible when the window is hidden instead of
    ''' closed, and it shows its balloon tip at most once while the tip setting stays False.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon

    Private Sub UnsichereWebsiteMeldenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub WarningBox1_OptionsClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub AddOnCenterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddOnCenterToolStripMenuItem.Click

    End Sub

    Private Sub MybrivirioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BubbleStoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' With smartbox on, the raw text goes to search(), after being added to the suchagent history
    ''' unless Incognito is set. With smartbox off, the engine URL is built right here. smartbox is
    ''' tested for True and then for False, so only one branch runs per click.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        'Startet die Suche
        If My.Settings.smartbox = True Then
            ' In Incognito mode the empty Then branch leaves the history untouched, and only the
            ' search itself runs.
            If Incognito = True Then
            Else
                ' The entry is the box text exactly as typed at the click. It is stored before
                ' search() sees the text.
                My.Settings.suchagent.Add(ToolStripComboBox2.Text)
            End If
            search()

        ElseIf My.Settings.smartbox = False Then
            ' Only spaces and lowercase ä, ü, ö and ß are rewritten, and Replace is case
            ' sensitive, so Ä, Ü and Ö pass through as typed. Example: "Größe über" becomes
            ' "Groesse+ueber". For the URL the query is encoded, each "+" standing for a space.
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace(" ", "+")
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ä", "ae")
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ü", "ue")
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ö", "oe")
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ß", "ss")
            ' Worked example: "Groesse+ueber" turns back into "Groesse ueber", and UrlEncode turns
            ' the spaces into "+" again. A plus typed by the user is turned into a space first, so
            ' the engine receives it as a space.
            Dim query As String = WebUtility.UrlEncode(ToolStripComboBox2.Text.Replace("+", " "))
            ' Each engine gets its own independent If, and the comparisons are case sensitive. A
            ' value that matches none of them, such as "google", leaves the tab where it is while
            ' the box still shows the rewritten text.
            If My.Settings.searchengine = "Google" Then
                ' The query sits after "#", in the fragment. Fragments are not sent in the HTTP
                ' request, so the search page's script reads the terms from the address.
                CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.google.de/#sclient=elnevio&q=" & query)
            End If
            If My.Settings.searchengine = "Yahoo" Then
                ' The query fills the p parameter between fixed parameters. ei=UTF-8 matches the
                ' UTF-8 bytes that WebUtility.UrlEncode produces for characters such as Ä that
                ' were left unreplaced.
                CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://de.search.yahoo.com/search;_ylt=AgSqKdfx2ktMFblyWpd_S3cqrK5_;_ylc=X1MDMjE0MjE1Mzc3MARfcgMyBGZyA3lmcC10LTcwOARuX2dwcwMxMARvcmlnaW4DZGUueWFob28uY29tBHF1ZXJ5A3Rlc3QEc2FvAzE-?vc=&p=" & query & "&toggle=1&cop=mss&ei=UTF-8" & "&fr=yfp-t-708")
            End If
            If My.Settings.searchengine = "Bing" Then
                CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.bing.com/search?q=" & query & "&go=&qs=n&sk=&sc=8-8&form=QBLH&filt=all")
            End If
            If My.Settings.searchengine = "Wikipedia" Then
                ' The colon in the page title is already percent-encoded as %3A. Only the user's
                ' terms go through UrlEncode.
                CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://de.wikipedia.org/w/index.php?title=Spezial%3ASuche&search=" & query & "&fulltext=1")
            End If
            If My.Settings.searchengine = "DuckDuckGo" Then
                CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://duckduckgo.com/?q=" & query)
            End If
            If My.Settings.searchengine = "YouTube" Then
                CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.youtube.com/results?search_query=" & query)
            End If
            If My.Settings.searchengine = "Amazon" Then
                ' The query forms part of the path here, not a query-string parameter. The "+" for
                ' spaces still comes from UrlEncode.
                CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.amazon.com/s/field-keywords=" & query)
            End If

        End If

    End Sub
    Private Sub SuchmaschineÄndernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' Acts on Enter. This path does the same rewriting and engine choice as the search button's
    ''' non-smartbox branch, but it ignores smartbox and never records history. The text is
    ''' rewritten in the box itself. The outputs contain none of the replaced characters, so
    ''' pressing Enter again changes nothing further.
    ''' </summary>
    Private Sub ToolStripComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripComboBox2.KeyPress
        ' A KeyPress for Enter carries a carriage return, so Asc gives 13, which equals
        ' Keys.Enter. Every other key fails all five tests and leaves the text alone. The
        ' replacements run in the same order as in the button handler.
        If Asc(e.KeyChar) = Keys.Enter Then
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace(" ", "+")

        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ä", "ae")

        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ü", "ue")

        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ö", "oe")

        End If
        If Asc(e.KeyChar) = Keys.Enter Then

            ToolStripComboBox2.Text = ToolStripComboBox2.Text.Replace("ß", "ss")

        End If
        ' The URL gets the query encoded, each "+" standing for a space.
        Dim query As String = WebUtility.UrlEncode(ToolStripComboBox2.Text.Replace("+", " "))
        ' And is not short-circuiting, so both sides are evaluated on every keystroke. query is
        ' also computed for every key, but it is used only when Enter was pressed.
        If Asc(e.KeyChar) = Keys.Enter And My.Settings.searchengine = "Google" Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.google.de/#sclient=elnevio&q=" & query)
        End If
        If Asc(e.KeyChar) = Keys.Enter And My.Settings.searchengine = "Yahoo" Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://de.search.yahoo.com/search;_ylt=AgSqKdfx2ktMFblyWpd_S3cqrK5_;_ylc=X1MDMjE0MjE1Mzc3MARfcgMyBGZyA3lmcC10LTcwOARuX2dwcwMxMARvcmlnaW4DZGUueWFob28uY29tBHF1ZXJ5A3Rlc3QEc2FvAzE-?vc=&p=" & query & "&toggle=1&cop=mss&ei=UTF-8" & "&fr=yfp-t-708")
        End If
        If Asc(e.KeyChar) = Keys.Enter And My.Settings.searchengine = "Bing" Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.bing.com/search?q=" & query & "&go=&qs=n&sk=&sc=8-8&form=QBLH&filt=all")
        End If
        If Asc(e.KeyChar) = Keys.Enter And My.Settings.searchengine = "Wikipedia" Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://de.wikipedia.org/w/index.php?title=Spezial%3ASuche&search=" & query & "&fulltext=1")
        End If
        If Asc(e.KeyChar) = Keys.Enter And My.Settings.searchengine = "DuckDuckGo" Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://duckduckgo.com/?q=" & query)
        End If
        If Asc(e.KeyChar) = Keys.Enter And My.Settings.searchengine = "YouTube" Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.youtube.com/results?search_query=" & query)
        End If
        If Asc(e.KeyChar) = Keys.Enter And My.Settings.searchengine = "Amazon" Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("http://www.amazon.com/s/field-keywords=" & query)
        End If
    End Sub

    Private Sub ToolStripComboBox2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.DropDown


    End Sub

    Private Sub Form1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Leave


    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SeiteEinrichtenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the page-setup dialog of the current tab's browser. Like every
        ' CType(...Controls(0)) lookup in this class, it needs a selected tab whose first control
        ' is a WebKitBrowser.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).ShowPageSetupDialog()
    End Sub

    ''' <summary>
    ''' ready is False for the whole build and becomes True only once the settings, start page,
    ''' titles and icon are in place. Any code that reads ready sees a half-built tab as not ready.
    ''' </summary>
    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick

        'Neuer Tab erstellen
        ready = False
        ' Each tab gets its own browser, but every browser is wired to the same form methods
        ' below. Those handlers therefore serve all tabs.
        Dim browse As New WebKitBrowser
        ' Every browser gets the same Name, so the name does not tell tabs apart. Tabs find their
        ' browser by position instead, as Controls(0).
        browse.Name = "b1"
        browse.AllowDownloads = True
        browse.Dock = DockStyle.Fill
        browse.ContextMenuStrip = ContextMenuStrip2
        AddHandler browse.DocumentCompleted, AddressOf Me.browse_done
        AddHandler browse.DownloadBegin, AddressOf Me.DownloadBegin '' Download
        AddHandler browse.Error, AddressOf Me.NavigateError
        AddHandler browse.NewWindowRequest, AddressOf Me.WebBrowser_NewWindowRequest

        AddHandler browse.NewWindowCreated, AddressOf Me.WebBrowser_NewWindowOpened
        AddHandler browse.Navigating, AddressOf Me.Busy
        AddHandler browse.DangerousSiteDetected, AddressOf DangerousSite
        AddHandler browse.PluginFailed, AddressOf Me.Pluginfehler
        AddHandler browse.PopupCreated, AddressOf Me.PopUpErstellt
        AddHandler browse.GeolocationPositionRequest, AddressOf Me.Lokalisation
        AddHandler browse.CanGoForwardChanged, AddressOf Me.GoForwardChanged
        AddHandler browse.CanGoBackChanged, AddressOf Me.GoBackChanged
        AddHandler browse.ShowJavaScriptAlertPanel, AddressOf Me.WebBrowser_ShowJavaScriptAlertPanel
        AddHandler browse.ShowJavaScriptPromptPanel, AddressOf Me.WebBrowser_ShowJavaScriptPromptPanel
        AddHandler browse.ShowJavaScriptConfirmPanel, AddressOf Me.WebBrowser_ShowJavaScriptConfirmPanel
        AddHandler browse.ProgressChanged, AddressOf Me.Loading 'Ladeanzeige


        ' The key and the index are both tabCount, so tabCount must equal TabPages.Count before the
        ' add. SelectTab(tabCount) then picks the page just appended. Example: with two tabs,
        ' tabCount is 2, the new page gets key "2" and text "Tab 3", and index 2 is selected.
        TabControl1.TabPages.Add(tabCount, "Tab " & tabCount + 1)
        ' The selection changes before the browser is added, so SelectedTab below already refers
        ' to the new page.
        TabControl1.SelectTab(tabCount)

        ' The browser is added before any setting is applied. That makes it control 0 of the new
        ' page, which every CType lookup that follows depends on.
        TabControl1.SelectedTab.Controls.Add(browse)
        ' A control has only one parent, so border and ToolStrip1 leave the previous tab and sit
        ' on the newest one. RemoveSelectedTab checks this parent to decide whether they must
        ' move.
        border.Parent = TabControl1.SelectedTab
        ToolStrip1.Parent = TabControl1.SelectedTab
        ' The counter rises only after the page exists and is selected. That keeps tabCount equal
        ' to the page count for the next add.
        tabCount = tabCount + 1
        ' With at least two tabs, closing is possible again. The close handler turns these items
        ' off when one tab is left.
        TabEntfernenToolStripMenuItem.Enabled = True
        TabLöschenToolStripMenuItem.Enabled = True
        ' Each setting is copied onto the browser once, when the tab is created. A later change in
        ' My.Settings does not reach browsers that are already open through this code.
        If My.Settings.cookie = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).AllowCookies = True
        ElseIf My.Settings.cookie = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).AllowCookies = False
        End If
        If My.Settings.actuallyjava = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).UseJavaScript = True
        ElseIf My.Settings.actuallyjava = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).UseJavaScript = False
        End If
        If My.Settings.useplugin = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.AllowPlugins = True
        ElseIf My.Settings.useplugin = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.AllowPlugins = False
        End If
        If My.Settings.usecache = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.UseCache = True
        ElseIf My.Settings.usecache = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.UseCache = False
        End If
        If My.Settings.loadimages = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.LoadImages = True
        ElseIf My.Settings.loadimages = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.LoadImages = False
        End If

        ' The start page is loaded from a resource as DocumentText. IsEnglish picks the resource,
        ' and the same flag picks the titles below.
        If My.Settings.IsEnglish = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.speedtab3eng
        Else
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.speedtab3
        End If
        'sprachabhängige texte

        If My.Settings.IsEnglish = True Then
            ' This replaces the "Tab n" text given at Add. The page key stays the number tabCount
            ' had at that time.
            TabControl1.SelectedTab.Text = "New Tab"
            If Incognito = True Then
                ' Text here is the form's own caption, so the window title shows the new tab and
                ' the Incognito state.
                Text = "New Tab - elnevio (Incognito)"
            Else
                Text = "New Tab - elnevio"
            End If

        Else
            TabControl1.SelectedTab.Text = "Neuer Tab"
            If Incognito = True Then
                Text = "Neuer Tab - elnevio (Incognito)"
            Else
                Text = "Neuer Tab - elnevio"
            End If
        End If


        ToolStripButton7.Image = My.Resources.littletab
        Me.TabControl1.SelectedTab.ImageIndex = 1
        ready = True
    End Sub

    ''' <summary>
    ''' Shared by both close menu items. When tabCount is 1, the last tab is never removed and only
    ''' the close items are disabled. Example: with three tabs, closing one stores its address,
    ''' removes it and leaves tabCount at 2.
    ''' </summary>
    Private Sub TabLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabLöschenToolStripMenuItem.Click, TabLöschenToolStripMenuItem1.Click
        'Tab löschen
        If tabCount = 1 Then
            TabEntfernenToolStripMenuItem.Enabled = False
            TabLöschenToolStripMenuItem.Enabled = False
            TabLöschenToolStripMenuItem1.Enabled = False
        Else
            ' Only one address is kept, so each close overwrites the address stored by the
            ' previous one. The restore item is enabled once any address exists.
            lasttab = CType(Me.TabControl1.SelectedTab.Controls.Item(0), WebKit.WebKitBrowser).Url.AbsoluteUri
            TabWiederherstellenToolStripMenuItem.Enabled = True

            RemoveSelectedTab()
            ' Keeps tabCount equal to the number of tabs so the next SelectTab(tabCount) finds the
            ' new page.
            tabCount = tabCount - 1
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected tab and releases it with its browser. border and ToolStrip1 stand on
    ''' the newest tab; when that one closes, they first move to the tab selected next.
    ''' </summary>
    Private Sub RemoveSelectedTab()
        Dim closed As TabPage = TabControl1.SelectedTab
        ' After Remove, the TabControl selects another page. The SelectedTab read below is that
        ' page.
        TabControl1.TabPages.Remove(closed)
        If ToolStrip1.Parent Is closed Then
            border.Parent = TabControl1.SelectedTab
            ToolStrip1.Parent = TabControl1.SelectedTab
        End If
        ' Dispose also disposes the page's child controls, the browser among them. border and
        ' ToolStrip1 are moved off the page first, so they are not disposed with it.
        closed.Dispose()
    End Sub

    ''' <summary>
    ''' A second, shorter tab builder. It sets changer instead of ready, does not enable downloads,
    ''' does not move border or ToolStrip1, and sets no start page, caption or icon, so the page
    ''' keeps its "Tab n" text.
    ''' </summary>
    Private Sub TabHinzufügenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'neuer Tab
        changer = True

        Dim browse As New WebKitBrowser
        browse.Name = "b1"
        browse.Dock = DockStyle.Fill
        browse.ContextMenuStrip = ContextMenuStrip2
        AddHandler browse.DocumentCompleted, AddressOf browse_done
        AddHandler browse.DownloadBegin, AddressOf DownloadBegin
        AddHandler browse.Error, AddressOf NavigateError
        AddHandler browse.NewWindowRequest, AddressOf WebBrowser_NewWindowRequest

        AddHandler browse.NewWindowCreated, AddressOf WebBrowser_NewWindowOpened
        AddHandler browse.Navigating, AddressOf Busy
        AddHandler browse.DangerousSiteDetected, AddressOf DangerousSite
        AddHandler browse.PluginFailed, AddressOf Pluginfehler
        AddHandler browse.PopupCreated, AddressOf PopUpErstellt
        AddHandler browse.GeolocationPositionRequest, AddressOf Lokalisation
        AddHandler browse.CanGoForwardChanged, AddressOf GoForwardChanged
        AddHandler browse.CanGoBackChanged, AddressOf GoBackChanged
        AddHandler browse.ShowJavaScriptAlertPanel, AddressOf WebBrowser_ShowJavaScriptAlertPanel
        AddHandler browse.ShowJavaScriptPromptPanel, AddressOf WebBrowser_ShowJavaScriptPromptPanel
        AddHandler browse.ShowJavaScriptConfirmPanel, AddressOf WebBrowser_ShowJavaScriptConfirmPanel
        AddHandler browse.ProgressChanged, AddressOf Loading 'Ladeanzeige

        ' Uses the same rule as the other builder: tabCount serves as both key and index, so it
        ' must equal the page count before the add.
        TabControl1.TabPages.Add(tabCount, "Tab " & tabCount + 1)
        TabControl1.SelectTab(tabCount)
        TabControl1.SelectedTab.Controls.Add(browse)
        tabCount = tabCount + 1

        If My.Settings.cookie = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).AllowCookies = True
        ElseIf My.Settings.cookie = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).AllowCookies = False
        End If
        If My.Settings.actuallyjava = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).UseJavaScript = True
        ElseIf My.Settings.actuallyjava = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).UseJavaScript = False
        End If
        If My.Settings.useplugin = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.AllowPlugins = True
        ElseIf My.Settings.useplugin = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.AllowPlugins = False
        End If
        If My.Settings.usecache = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.UseCache = True
        ElseIf My.Settings.usecache = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.UseCache = False
        End If
        If My.Settings.loadimages = True Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.LoadImages = True
        ElseIf My.Settings.loadimages = False Then
            CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.LoadImages = False
        End If
        TabEntfernenToolStripMenuItem.Enabled = True
        TabLöschenToolStripMenuItem.Enabled = True

    End Sub

    Private Sub ShutdownPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripSplitButton2_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.ButtonClick

    End Sub

    ''' <summary>
    ''' Three menu items open the same settings form. Friend lets other forms call it. The window is
    ''' shown first, and its panel, caption and picture position are set afterward.
    ''' </summary>
    Friend Sub MehrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MehrToolStripMenuItem.Click, ToolStripMenuItem21.Click, USERToolStripMenuItem.Click
        Settings.Show()
        Settings.PanSet.Visible = True
        If My.Settings.IsEnglish = True Then
            Settings.Text = "Settings"
        Else
            Settings.Text = "Einstellungen"
        End If
        Settings.PictureBox1.Location = New Point(56, 0)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' Three different menu items all open the same AppLauncher form.
    ''' </summary>
    Private Sub AddOnsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddOnsToolStripMenuItem1.Click, StoreToolStripMenuItem.Click, TestToolStripMenuItem.Click
        AppLauncher.Show()
    End Sub


    Private Sub FeedPacmanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedPacmanToolStripMenuItem.Click

    End Sub

    Private Sub MazeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MazeToolStripMenuItem.Click


    End Sub

    ''' <summary>
    ''' There are three outcomes. With keeprun on and shutter off, the close is cancelled and the
    ''' window goes to the tray. With shutter on, the settings are saved and the close goes ahead.
    ''' With keeprun off, the settings are saved and the close goes ahead.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If My.Settings.keeprun = True Then
            If shutter = False Then
                ' Cancelling keeps the form and all its tabs alive. Hide only takes the window off
                ' the screen.
                e.Cancel = True
                NotifyIcon1.Visible = True
                If My.Settings.tip = True Then
                    ' The argument is the timeout in milliseconds. tip is cleared straight after,
                    ' so later hides show no balloon while the flag stays False.
                    NotifyIcon1.ShowBalloonTip(50)
                    My.Settings.tip = False
                End If

                Me.Hide()

            ElseIf shutter = True Then
                My.Settings.Save()
                Me.Visible = False
            End If
        ElseIf My.Settings.keeprun = False Then
            My.Settings.Save()
            My.Settings.SmartSaveSaver = ToolStripComboBox1.Text
            Me.Visible = False

        End If
    End Sub


    Private Sub PongoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PongoToolStripMenuItem.Click
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs on every change, whether the box is being checked or unchecked, and always writes
        ' the same value.
        My.Settings.startup = "check"
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TwitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterToolStripMenuItem.Click
    End Sub

    Private Sub SeiteEinrichtenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteEinrichtenToolStripMenuItem1.Click, ToolStripMenuItem11.Click
        ' Both menu items open the page-setup dialog of the current tab.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).ShowPageSetupDialog()
    End Sub

    Private Sub SeiteneigenschaftenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteneigenschaftenToolStripMenuItem1.Click, ToolStripMenuItem12.Click
        ' These items also open the page-setup dialog, the same one as the page-setup items.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).ShowPageSetupDialog()
    End Sub

    Private Sub DruckenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem1.Click, ToolStripMenuItem13.Click, PrintPageToolStripMenuItem.Click
        ' Three menu items open the current tab's print preview.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).ShowPrintPreviewDialog()


    End Sub

    Private Sub SeiteSpeichernToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteSpeichernToolStripMenuItem1.Click, ToolStripMenuItem15.Click, SavePageToolStripMenuItem.Click
        ' Three menu items open the current tab's save-as dialog.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).ShowSaveAsDialog()


    End Sub

    Private Sub TwitterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterToolStripMenuItem1.Click, ToolStripMenuItem18.Click

    End Sub

    Private Sub EMailToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SiteAlsUnsicherMeldenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteAlsUnsicherMeldenToolStripMenuItem.Click, ToolStripMenuItem20.Click
        ' The report form is shown, and then Label4 receives the current text of
        ' ToolStripComboBox1.
        ReportClient.Show()
        ReportClient.Label4.Text = ToolStripComboBox1.Text
    End Sub

    Private Sub LiquidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiquidToolStripMenuItem.Click

    End Sub

    Private Sub LiquidIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiquidIMToolStripMenuItem.Click, ToolStripMenuItem19.Click

    End Sub

    ''' <summary>
    ''' The combo box width follows the form's width with a fixed margin. Example: a form 1000 wide
    ''' gives 800 with smartbox on and 650 with it off.
    ''' </summary>
    Private Sub Form1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        If My.Settings.smartbox = True Then
            ToolStripComboBox1.Width = Me.Width - 200
        ElseIf My.Settings.smartbox = False Then
            ToolStripComboBox1.Width = Me.Width - 350

        End If
        ' The saved X and Y are the window's outer width and height, written on every resize.
        My.Settings.X = Me.Size.Width
        My.Settings.Y = Me.Size.Height
        ' Only Maximized and Normal update the flag. While minimized, the previous IsMaximized
        ' value stays as it was.
        If Me.WindowState = FormWindowState.Maximized Then
            My.Settings.IsMaximized = True
        ElseIf Me.WindowState = FormWindowState.Normal Then
            My.Settings.IsMaximized = False

        End If
    End Sub

    Private Sub QuellcodeAnzeigenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuellcodeAnzeigenToolStripMenuItem.Click, ToolStripMenuItem14.Click
        ' Opens the Quellcode form from either of two menu items.
        Quellcode.Show()
    End Sub

    Private Sub SmartSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmartSearchToolStripMenuItem.Click

    End Sub

    Private Sub SmartSearchToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Asks the page's host for favicon.ico. Any failure in the request or the decoding is caught,
    ''' and the function then ends without a Return, so the caller gets Nothing.
    ''' </summary>
    Public Function GetFavicon(ByVal address As System.Uri) As Image
        Try
            Dim URLName As String
            Dim IconData As Image
            ' The icon is asked for at the root of the argument's host.
            URLName = address.Scheme & "://" & address.Authority
            Dim MyHttp As WebRequest = HttpWebRequest.Create(URLName & "/favicon.ico")
            ' The response is closed at End Using, so the picture is copied out of its stream.
            Using MyHttpResponse As WebResponse = MyHttp.GetResponse
                IconData = New Bitmap(Image.FromStream(MyHttpResponse.GetResponseStream))
            End Using
            Return IconData

        Catch

        End Try
    End Function

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Button7 opens the same page-setup dialog as the menu items do.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).ShowPageSetupDialog()
    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Closes the Panel4 bar by hiding it. The panel stays in place and can be shown again.
        Panel4.Visible = False
    End Sub

    Private Sub ToolStripButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stops the current tab's loading. Other tabs keep loading.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).Stop()
    End Sub

    ''' <summary>
    ''' Clears both the stored history lists and both drop-down lists. The settings are persisted by
    ''' the next My.Settings.Save, which FormClosing calls on its saving paths.
    ''' </summary>
    Friend Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.VerlaufAgent.Clear()
        My.Settings.suchagent.Clear()
        ToolStripComboBox1.Items.Clear()
        ToolStripComboBox2.Items.Clear()

    End Sub

    Private Sub FavoritenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavoritenToolStripMenuItem.Click
    End Sub

    Private Sub SmartSaveCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub VollbildmodusToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VollbildmodusToolStripMenuItem.CheckedChanged
        ' The window is set to Normal before the border is removed and then set to Maximized
        ' again. This makes a window that was already maximized maximize again without a border
        ' and fill the screen. Panel7 is shown only in full screen, and the menu, Panel6 and
        ' ToolStrip1 are hidden.
        If VollbildmodusToolStripMenuItem.Checked = True Then
            WindowState = FormWindowState.Normal
            FormBorderStyle = FormBorderStyle.None
            WindowState = FormWindowState.Maximized
            Panel7.Visible = True
            MenuStrip1.Visible = False
            Panel6.Visible = False
            ToolStrip1.Visible = False
        ElseIf VollbildmodusToolStripMenuItem.Checked = False Then
            ' Leaving full screen always returns to a sizable Normal window. It does not return to
            ' a maximized state that was in use before.
            FormBorderStyle = FormBorderStyle.Sizable
            WindowState = FormWindowState.Normal
            Panel7.Visible = False
            MenuStrip1.Visible = True
            Panel6.Visible = True
            ToolStrip1.Visible = True

        End If
    End Sub

    Private Sub ToolStripButton7_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.ButtonClick

    End Sub

    Private Sub SeiteninformationenAnzeigenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteninformationenAnzeigenToolStripMenuItem.Click
        ' This item also opens the page-setup dialog of the current tab.
        CType(Me.TabControl1.SelectedTab.Controls(0), WebKitBrowser).ShowPageSetupDialog()
    End Sub
End Class
