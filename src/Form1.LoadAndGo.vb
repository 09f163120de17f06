' Runs the main browser window. The Go button either handles one of a set of built-in about:
' commands or sends the address box text to the selected tab. The back, forward and stop/reload
' buttons act on that same tab, and Load builds the first tab from the saved settings. Every
' handler reaches the page through TabControl1.SelectedTab.Controls(0) cast to WebKitBrowser, so
' each tab page must hold its browser as its first control; Load keeps this by adding the browser
' before it moves the border and toolbar onto the page. Timer1 polls the selected browser to show
' whether it is loading.
Imports System.Media
Imports System.Security.Permissions
Imports WebKit
Imports System.Net
Imports System.Threading
Imports OpenWebKitSharp
Imports Microsoft.Win32

''' <summary>
''' Das ist die Klasse für den Hauptbrowser des Programms.
''' </summary>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The address box text is compared case-sensitively against each about: command in turn, and
    ''' only text that matches none of them is navigated. A command that rewrites
    ''' ToolStripComboBox1.Text leaves the current page unchanged.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click 'Go Button
        If ToolStripComboBox1.Text = "about:brivirio" Then
            ' Nothing is navigated here; the command text is only replaced by a message in the
            ' address box.
            ToolStripComboBox1.Text = "© 2013 brivirio. Viel Spaß!;-)"
        ElseIf ToolStripComboBox1.Text = "about:dolan" Then
            ' Clearing the box and showing RaeportBogsToolStripMenuItem is this command's whole
            ' effect, and the menu item stays visible for the rest of the session.
            ToolStripComboBox1.Text = ""
            RaeportBogsToolStripMenuItem.Visible = True
        ElseIf ToolStripComboBox1.Text = "about:rickroll" Then
            ' The fixed address is loaded into the selected tab's browser, found the same way as
            ' for ordinary addresses.
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("http://dafk.net/what/")
        ElseIf ToolStripComboBox1.Text = "about:time" Then
            ToolStripComboBox1.Text = "Wir haben doch Zeit..."
        ElseIf ToolStripComboBox1.Text = "about:9000" Then
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("http://youtube.com/watch?v=SiMHTK15Pik")
        ElseIf ToolStripComboBox1.Text = "about:nyan" Then
            ' Each of these commands only opens another form or calls another method; the address
            ' box keeps the command text.
            Form23.Show()
        ElseIf ToolStripComboBox1.Text = "about:token" Then
            ' The saved Token setting is written into the address box, where it replaces the
            ' command text and can be seen.
            ToolStripComboBox1.Text = My.Settings.Token
        ElseIf ToolStripComboBox1.Text = "about:dev" Then
            DevTools.Show()
        ElseIf ToolStripComboBox1.Text = "about:faces" Then
            LeLennyFace()
        ElseIf ToolStripComboBox1.Text = "about:doge" Then
            doge.Show()
        ElseIf ToolStripComboBox1.Text = "about:notifications" Then
            ' The test notification goes into the first free slot, but a slot is filled only when
            ' every earlier slot is used and every later one is free. For example, with slots 1
            ' and 2 used and 3 to 5 free, slot 3 gets the image and ToolStripButton8 shows "3".
            ' Any other mix of flags matches no branch, and nothing is added.
            If SlotUsed1 = False Then
                ' The German or English test image is chosen by IsEnglish, and the same choice is
                ' repeated for every slot.
                If My.Settings.IsEnglish = False Then
                    NotiPlace1.Image = My.Resources.TestNoti
                Else
                    NotiPlace1.Image = My.Resources.TestNotiEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                ToolStripButton8.Text = "1"
                SlotUsed1 = True
            ElseIf SlotUsed1 = True And SlotUsed2 = False And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace2.Image = My.Resources.TestNoti
                Else
                    NotiPlace2.Image = My.Resources.TestNotiEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                ToolStripButton8.Text = "2"
                SlotUsed2 = True
            ElseIf SlotUsed2 = True And SlotUsed1 = True And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace3.Image = My.Resources.TestNoti
                Else
                    NotiPlace3.Image = My.Resources.TestNotiEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                ToolStripButton8.Text = "3"
                SlotUsed3 = True
            ElseIf SlotUsed3 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed4 = False And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace4.Image = My.Resources.TestNoti
                Else
                    NotiPlace4.Image = My.Resources.TestNotiEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                ToolStripButton8.Text = "4"
                SlotUsed4 = True
            ElseIf SlotUsed4 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace5.Image = My.Resources.TestNoti
                Else
                    NotiPlace5.Image = My.Resources.TestNotiEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                ToolStripButton8.Text = "5"
                SlotUsed5 = True
            ElseIf SlotUsed5 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed4 = True And SlotUsed5 = True Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace6.Image = My.Resources.TestNoti
                Else
                    NotiPlace6.Image = My.Resources.TestNotiEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                ToolStripButton8.Text = "6"
            End If
            ' The sound plays after any of the branches above, even when no slot was filled,
            ' provided AudioChecker is on.
            If My.Settings.AudioChecker = True Then
                My.Computer.Audio.PlaySystemSound(SystemSounds.Asterisk)
            End If
        ElseIf ToolStripComboBox1.Text = "about:myip" Then
            ' The download blocks the UI thread until the reply arrives. The temp file has a fixed
            ' name in the program folder, so the read and the delete must follow in this order. If
            ' the read fails, the file is left behind. Any failure shows its message.
            Try
                ' The reply is saved under a fixed name in the program folder rather than in a
                ' per-user temp location.
                My.Computer.Network.DownloadFile("http://checkip.dyndns.org/", My.Application.Info.DirectoryPath & "\ip.tmp")
                Dim ipstring As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\ip.tmp")
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\ip.tmp")

                ' Keeps everything after the first ": ". For example, with "abc: XYZ</body>"
                ' (length 15, ": " at 3), Right takes 15 - 3 - 2 = 10 characters, giving
                ' "XYZ</body>". If ": " is missing, IndexOf gives -1 and only the first character
                ' is dropped.
                ipstring = Microsoft.VisualBasic.Right(ipstring, ipstring.Length - ipstring.IndexOf(": ") - 2)
                ' Cuts the text just before "</body>". If that tag is missing, IndexOf gives -1 and
                ' Left throws an ArgumentException for the negative length, which is shown too.
                ipstring = Microsoft.VisualBasic.Left(ipstring, ipstring.IndexOf("</body>"))
                ' The extracted text replaces the command in the address box, and no page is
                ' loaded.
                ToolStripComboBox1.Text = ipstring
            Catch ex As Exception
                ' Network, file and parsing errors all end here as one message box, and the
                ' address box keeps "about:myip".
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        Else
            ' The text goes to Navigate exactly as typed; no scheme or search fallback is added in
            ' this method.
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(ToolStripComboBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' The toolbar button and the Zurück menu item share this handler. The CanGoBack check means
    ''' GoBack is called only when the selected tab has history behind it.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click, ZurückToolStripMenuItem.Click 'Zurück Button
        If CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).CanGoBack Then

            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).GoBack()

        End If
    End Sub

    ''' <summary>
    ''' Mirrors the back handler for the forward button and the Vorwärts menu item, using
    ''' CanGoForward as the guard.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click, VorwärtsToolStripMenuItem.Click 'Vorwärts Button
        If CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).CanGoForward Then

            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).GoForward()

        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load 'Starten vom Browser
        'LOAD
        ready = False
        ' The form is shown before the rest of Load runs, so the window appears while the first
        ' tab and settings are still being applied.
        Me.Show()

        If My.Settings.IsMaximized = False Then 'Checkt ob beim schließen das Fenster maximiert war
            ' The saved X and Y are used as width and height only when the window was not
            ' maximized; otherwise the saved size is ignored.
            Me.Size = New Size(My.Settings.X, My.Settings.Y)
        ElseIf My.Settings.IsMaximized = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        If My.Settings.haspass = True Then 'Passwortcheck
            ' With a password set, the lock panel is shown over the window at start; without one,
            ' the Lock menu item is disabled, since there is nothing to lock with.
            passpanel.Visible = True
            Label57.Text = My.Settings.username & " hat elnevio mit einem Passwort versehen."
        ElseIf My.Settings.haspass = False Then
            SperrenToolStripMenuItem.Enabled = False
        End If

        Dim BrowserFrame1 As WebKitBrowser = New WebKitBrowser 'Neuer Tab

        ' The first browser is configured here, and the settings below are applied to this
        ' instance only.
        BrowserFrame1.AllowDownloads = True
        ' This name is overwritten further down with "elnevio".
        BrowserFrame1.Name = "b1"
        BrowserFrame1.Dock = DockStyle.Fill
        ' ContextMenuStrip2 replaces the default context menu of this browser.
        BrowserFrame1.ContextMenuStrip = ContextMenuStrip2

        ' tabCount is the index of the next tab. With tabCount = 0, this adds page 0 titled "Tab 1",
        ' and tabCount then becomes 1.
        TabControl1.TabPages.Add(tabCount, "Tab " & tabCount + 1)
        ' The new page is selected before the browser is added, so SelectedTab below refers to it.
        TabControl1.SelectTab(tabCount) 'Marks Tab as selected.
        ' The browser is added before border and ToolStrip1 are reparented, which makes it
        ' Controls(0) on this page, the index every other handler relies on.
        TabControl1.SelectedTab.Controls.Add(BrowserFrame1)
        border.Parent = TabControl1.SelectedTab
        ToolStrip1.Parent = TabControl1.SelectedTab
        ' Incremented only after the page is in place, so tabCount keeps counting the tabs that
        ' exist.
        tabCount = tabCount + 1


        'Hinzufügen der EventHandler

        AddHandler BrowserFrame1.DocumentCompleted, AddressOf Me.browse_done
        ' Each browser event is routed to a Form1 method; a browser created without these lines
        ' would load pages but never update the form.
        AddHandler BrowserFrame1.Navigating, AddressOf Me.Busy
        AddHandler BrowserFrame1.DownloadBegin, AddressOf Me.DownloadBegin
        AddHandler BrowserFrame1.Error, AddressOf Me.NavigateError

        AddHandler BrowserFrame1.NewWindowRequest, AddressOf Me.WebBrowser_NewWindowRequest
        AddHandler BrowserFrame1.NewWindowCreated, AddressOf Me.WebBrowser_NewWindowOpened
        AddHandler BrowserFrame1.DangerousSiteDetected, AddressOf Me.DangerousSite
        AddHandler BrowserFrame1.PluginFailed, AddressOf Me.Pluginfehler
        AddHandler BrowserFrame1.PopupCreated, AddressOf Me.PopUpErstellt
        AddHandler BrowserFrame1.GeolocationPositionRequest, AddressOf Me.Lokalisation
        AddHandler BrowserFrame1.CanGoForwardChanged, AddressOf Me.GoForwardChanged
        AddHandler BrowserFrame1.CanGoBackChanged, AddressOf Me.GoBackChanged
        AddHandler BrowserFrame1.ShowJavaScriptAlertPanel, AddressOf Me.WebBrowser_ShowJavaScriptAlertPanel
        AddHandler BrowserFrame1.ShowJavaScriptPromptPanel, AddressOf Me.WebBrowser_ShowJavaScriptPromptPanel
        AddHandler BrowserFrame1.ShowJavaScriptConfirmPanel, AddressOf Me.WebBrowser_ShowJavaScriptConfirmPanel
        AddHandler BrowserFrame1.ProgressChanged, AddressOf Me.Loading

        ' Each setting is copied one-to-one onto the browser; a setting that is neither True nor
        ' False cannot occur for these Booleans, so one branch always runs.
        If My.Settings.cookie = True Then
            BrowserFrame1.AllowCookies = True
        ElseIf My.Settings.cookie = False Then
            BrowserFrame1.AllowCookies = False
        End If

        If My.Settings.actuallyjava = True Then
            BrowserFrame1.UseJavaScript = True
        ElseIf My.Settings.actuallyjava = False Then
            BrowserFrame1.UseJavaScript = False
        End If

        If My.Settings.useplugin = True Then
            BrowserFrame1.Preferences.AllowPlugins = True
        ElseIf My.Settings.useplugin = False Then
            BrowserFrame1.Preferences.AllowPlugins = False
        End If

        If My.Settings.usecache = True Then
            BrowserFrame1.Preferences.UseCache = True
        ElseIf My.Settings.usecache = False Then
            BrowserFrame1.Preferences.UseCache = False
        End If

        If My.Settings.loadimages = True Then
            BrowserFrame1.Preferences.LoadImages = True
        ElseIf My.Settings.loadimages = False Then
            BrowserFrame1.Preferences.LoadImages = False
        End If

        ' UserAgent, ApplicationName and Name are all set to the same fixed text; the Name set
        ' earlier is overwritten here.
        BrowserFrame1.UserAgent = "elnevio"
        BrowserFrame1.ApplicationName = "elnevio"
        BrowserFrame1.Name = "elnevio"

        'KK Zeug 

        If My.Settings.popupblocker = True Then


        Else
            If My.Settings.popupblocker = False Then


            End If
        End If

        ' Only the English setting changes texts; otherwise every control keeps the text it
        ' already has. Button16 is assigned twice below, so "Close" is the text that stays.
        If My.Settings.IsEnglish = True Then
            SmartSearchToolStripMenuItem.Visible = False
            AktualisierenToolStripMenuItem.Text = "Refresh"
            AlleArtikelToolStripMenuItem.Text = "All articles"
            BenachrichtigungenToolStripMenuItem.Text = "Notifications"
            Button11.Text = "Close"
            Button16.Text = "Delete"
            Button7.Text = "More properties"
            DruckenToolStripMenuItem1.Text = "Print"
            EntdeckeToolStripMenuItem.Text = "Discover"
            FavoritenToolStripMenuItem.Text = "Bookmarks"
            FavoritenToolStripMenuItem1.Text = "Bookmarks..."
            GruppenToolStripMenuItem.Text = "Groups"
            HauptseiteToolStripMenuItem.Text = "Main page"
            HauptseiteToolStripMenuItem1.Text = "Main page"
            HauptseiteToolStripMenuItem2.Text = "Main page"
            HilfeToolStripMenuItem.Text = "Help"
            KeineSmartTagsVerfügbarToolStripMenuItem.Text = "No SmartTags available"
            Label1.Text = "OK"
            Label24.Text = "Press F11 to close full-screen-mode."
            Label26.Text = "Notifications"
            Label27.Text = "Click to show."
            MehrToolStripMenuItem.Text = "Settings"
            MeineFreundeToolStripMenuItem.Text = "My friends"
            TabWiederherstellenToolStripMenuItem.Text = "Restore tab"
            NachrichtenToolStripMenuItem.Text = "Messages"
            NeuerTabToolStripMenuItem.Text = "New Tab"
            ÖffnenToolStripMenuItem.Text = "Open"
            QuellcodeAnzeigenToolStripMenuItem.Text = "Show sourcecode"
            SchnellzugriffeToolStripMenuItem.Text = "Speed dial"
            SeiteEinrichtenToolStripMenuItem1.Text = "Site setup"
            SeiteneigenschaftenToolStripMenuItem1.Text = "Set up page"
            SeiteninformationenAnzeigenToolStripMenuItem.Text = "Site informations"
            SeiteSpeichernToolStripMenuItem1.Text = "Save site"
            SichereVerbindungHergestelltToolStripMenuItem.Text = "Secure connection"
            SiteAlsUnsicherMeldenToolStripMenuItem.Text = "Report website as malicious"
            StartseiteToolStripMenuItem.Text = "Homepage"
            StartsekToolStripMenuItem.Text = "Homepage"
            TabEntfernenToolStripMenuItem.Text = "Remove tab"
            TabHinzufügenToolStripMenuItem.Text = "Add tab"
            TabHinzufügenToolStripMenuItem1.Text = "Add tab"
            TabLöschenToolStripMenuItem.Text = "Remove tab"
            TestToolStripMenuItem.Text = "My apps"
            TabLöschenToolStripMenuItem1.Text = "Remove tab"
            TeilenToolStripMenuItem.Text = "Share via..."
            TextBox3.Text = "Search..."
            ThemenportaleToolStripMenuItem.Text = "Topics"
            ' This placeholder becomes the address box text, which matters for the about:blank
            ' check further down.
            ToolStripComboBox1.Text = "Type in the URL here..."
            ToolStripComboBox2.Text = "Search..."
            ToolStripMenuItem11.Text = "Set up page"
            ToolStripMenuItem12.Text = "Site properties"
            ToolStripMenuItem13.Text = "Print"
            ToolStripMenuItem14.Text = "Show sourcecode"
            ToolStripMenuItem15.Text = "Save site"
            ToolStripMenuItem16.Text = "Share via..."
            ToolStripMenuItem20.Text = "Report website as malicious"
            ToolStripMenuItem21.Text = "Settings"
            ToolStripMenuItem22.Text = "Search in site..."
            ÜberToolStripMenuItem.Text = "About"
            VerbindeToolStripMenuItem.Text = "Connect"
            VerlaufToolStripMenuItem.Text = "History"
            VollbildmodusToolStripMenuItem.Text = "Full-screen-mode"
            VorwärtsToolStripMenuItem.Text = "Forward"
            ZufälligeSeiteToolStripMenuItem.Text = "Random page"
            ZuFavoritenHinzufügenToolStripMenuItem.Text = "Add to bookmarks"
            ZurückToolStripMenuItem.Text = "Back"
            Label54.Text = "Hello"
            Label56.Text = "Click to unlock:"
            Label58.Text = "Password:"
            Label57.Text = My.Settings.username & " has set a password for elnevio."
            WebsiteUntersuchenToolStripMenuItem.Text = "Show inspector"
            BeendenToolStripMenuItem.Text = "Close"
            SperrenToolStripMenuItem.Text = "Lock"
            Label81.Text = "No" & vbCrLf & "notifications"
            Button16.Text = "Close"
        End If


        'UpdateCheck
        WC.Headers.Add("User-Agent:UpdateChecker")
        ' The download runs asynchronously on the form's thread context, so its completion cannot
        ' be handled before Load returns, and the handler added on the next line is already
        ' attached by then.
        WC.DownloadStringAsync(New Uri("http://updates.example/browser/Strings/updatestring.txt"))
        AddHandler WC.DownloadStringCompleted, AddressOf WC_DownloadCompleted

        'Smartrestore
        If My.Settings.SmartSaveTrue = True Then
            ' The last Navigate call made during Load decides which page this tab starts with, so
            ' an address given on the command line, navigated next, takes its place.
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(My.Settings.SmartSaveSaver)
        Else
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(My.Settings.homepage)
        End If

        'Argumentencheck
        If My.Application.CommandLineArgs.Count > 0 Then
            ' The first argument is the address. My.Application has split the command line, so
            ' the program path may stand quoted (Windows) or unquoted (Mono) before it.
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(My.Application.CommandLineArgs(0))
        End If

        ' tabCount = 1 means this is the only tab, so both remove-tab items start disabled.
        If tabCount = 1 Then
            ' With a single tab, removing it is not offered from either menu.
            TabEntfernenToolStripMenuItem.Enabled = False
            TabLöschenToolStripMenuItem.Enabled = False
        End If

        ' The tooltip text is German and is not switched by the English block above.
        ToolTip1.SetToolTip(PictureBox1, "Ihre Surferlebnisse werden nicht gespeichert. Klicken Sie hier, um mehr zu erfahren...")

        If My.Settings.StartUpChecker = True Then
            ' Label25 must hold numeric text: VB converts it, subtracts one and writes it back, so
            ' "3" becomes "2", while non-numeric text would throw.
            startup.Show()
            Label25.Text = Label25.Text - 1
            ' As the last Navigate in Load, this replaces both the restored or home page and any
            ' address given on the command line.
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("http://www.google.com/")
        End If

        ' The speed-dial page is loaded only if the address box reads about:blank at this point,
        ' with the English or German resource chosen by IsEnglish.
        If ToolStripComboBox1.Text = "about:blank" Then
            If My.Settings.IsEnglish = True Then
                CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).DocumentText = My.Resources.speedtab3eng
            Else
                CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).DocumentText = My.Resources.speedtab3
            End If
            If My.Settings.IsEnglish = True Then
                TabControl1.SelectedTab.Text = "New Tab"
                ' The window title gets the Incognito suffix when that flag is set, and is the
                ' same in both languages.
                If Incognito = True Then
                    Me.Text = "New Tab - elnevio (Incognito)"
                Else
                    Me.Text = "New Tab - elnevio"
                End If
            Else
                TabControl1.SelectedTab.Text = "Neuer Tab"
                If Incognito = True Then
                    Me.Text = "New Tab - elnevio (Incognito)"
                Else
                    Me.Text = "New Tab - elnevio"
                End If
            End If
            ToolStripButton7.Image = My.Resources.littletab
            ' ImageIndex 1 and the littletab image mark the tab as a new-tab page.
            TabControl1.SelectedTab.ImageIndex = 1
        End If


        USERToolStripMenuItem.Text = My.Settings.username
        Label55.Text = My.Settings.username

        ' userpicture is stored as text "1" to "5", each choosing a coloured image; any other
        ' value leaves the menu item's image unchanged.
        If My.Settings.userpicture = "1" Then
            USERToolStripMenuItem.Image = My.Resources.green
        ElseIf My.Settings.userpicture = "2" Then
            USERToolStripMenuItem.Image = My.Resources.blue
        ElseIf My.Settings.userpicture = "3" Then
            USERToolStripMenuItem.Image = My.Resources.pink
        ElseIf My.Settings.userpicture = "4" Then
            USERToolStripMenuItem.Image = My.Resources.orange
        ElseIf My.Settings.userpicture = "5" Then
            USERToolStripMenuItem.Image = My.Resources.grey
        End If

        CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).BorderStyle = BorderStyle.None

        ' The worker starts only after the first tab and settings exist.
        BackgroundWorker1.RunWorkerAsync()

        ' ready stays False for all of Load and becomes True only here; an exception earlier in
        ' Load leaves it False.
        ready = True

    End Sub

    ''' <summary>
    ''' One button toggles between stop and reload based on IsBusy. After stopping it shows the
    ''' arrow (reload); after reloading it shows the cross (stop).
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).IsBusy = True Then
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Stop()
            ToolStripButton4.Image = My.Resources.arrow

        ElseIf CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).IsBusy = False Then
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Reload()
            ToolStripButton4.Image = My.Resources.cross

        End If
    End Sub


    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Stop()
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Opens Form29 with Show, so the main window stays usable.
        Form29.Show()
    End Sub

    Private Sub SeiteneigenschaftenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the page setup dialog of the selected tab's browser.
        CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).ShowPageSetupDialog()
    End Sub

    ''' <summary>
    ''' Polls the selected tab each tick, so the label and the PictureBox3 indicator follow
    ''' whichever tab is current rather than the tab that started loading.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).IsBusy = True Then
            Label1.Text = "Lädt..."
            PictureBox3.Visible = True
        ElseIf CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).IsBusy = False Then
            Label1.Text = "Fertig"
            PictureBox3.Visible = False
        End If
    End Sub
End Class
