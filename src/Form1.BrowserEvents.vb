' Handles the events raised by the WebKitBrowser controls in the form's tabs, and turns new-window
' requests into new tabs. Each new tab gets a browser configured from My.Settings and wired to
' these same handlers, so nested requests keep adding tabs. Popups, plugin failures and
' dangerous-site detections each fill the next of the six NotiPlace slots, tracked by the shared
' SlotUsed and SlotKind fields, and ToolStripButton8 shows the number of the slot last filled. The
' back and forward buttons follow the selected tab's browser, downloads are written to a file
' chosen in SaveFileDialog1, and load progress sets the width of ladebalken as a share of border.
Imports WebKit

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These menu items are declared WithEvents, so Handles clauses can bind their Click events
    ''' directly.
    ''' </summary>
    Friend WithEvents NewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FocusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowHistoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowDownloadsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddBookmarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchOnPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InspectPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Opens the requested URL in a new tab of this form instead of a separate window. ready is
    ''' False from the first line until every handler below has been attached.
    ''' </summary>
    Private Sub WebBrowser_NewWindowRequest(ByVal sender As Object, ByVal e As WebKit.NewWindowRequestEventArgs)
        ready = False
        Dim browse As New WebKitBrowser
        ' Every browser made here gets the name "b1", so the name does not tell tabs apart. The
        ' tab's browser is always found as Controls.Item(0) of the selected tab.
        browse.Name = "b1"
        browse.AllowDownloads = True
        browse.Dock = DockStyle.Fill
        browse.ContextMenuStrip = ContextMenuStrip2
        ' These settings go to the new browser before it is added to its tab.
        If My.Settings.cookie = True Then
            browse.AllowCookies = True
        ElseIf My.Settings.cookie = False Then
            browse.AllowCookies = False
        End If

        ' Each preference is copied from My.Settings at the moment the tab is built, in both the
        ' True and False cases.
        If My.Settings.actuallyjava = True Then
            browse.UseJavaScript = True
        ElseIf My.Settings.actuallyjava = False Then
            browse.UseJavaScript = False
        End If

        If My.Settings.useplugin = True Then
            browse.Preferences.AllowPlugins = True
        ElseIf My.Settings.useplugin = False Then
            browse.Preferences.AllowPlugins = False
        End If

        If My.Settings.usecache = True Then
            browse.Preferences.UseCache = True
        ElseIf My.Settings.usecache = False Then
            browse.Preferences.UseCache = False
        End If

        If My.Settings.loadimages = True Then
            browse.Preferences.LoadImages = True
        ElseIf My.Settings.loadimages = False Then
            browse.Preferences.LoadImages = False
        End If


        ' tabCount is both the key and the index the next line selects, and the label is one
        ' higher; with tabCount = 2 the key is "2", the text is "Tab 3" and SelectTab(2) is called.
        ' That picks the new page only while tabCount equals the number of tabs that existed before
        ' this Add.
        TabControl1.TabPages.Add(tabCount, "Tab " & tabCount + 1)
        TabControl1.SelectTab(tabCount)
        TabControl1.SelectedTab.Controls.Add(browse)
        ' border and ToolStrip1 are single controls, so setting Parent moves them out of the tab
        ' that held them into the new one. They are visible only on the newest tab until something
        ' moves them again.
        border.Parent = TabControl1.SelectedTab
        ToolStrip1.Parent = TabControl1.SelectedTab
        ' tabCount is advanced only after the page is added and selected, so the next request uses
        ' the next key and index.
        tabCount += 1
        ' Once a tab has been added, both TabEntfernen and TabLöschen menu items are enabled.
        TabEntfernenToolStripMenuItem.Enabled = True
        TabLöschenToolStripMenuItem.Enabled = True
        ' The URL from the request is loaded into the browser just placed at Controls.Item(0) of
        ' the selected tab, which is browse.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebKitBrowser).Navigate(e.Url)
        AddHandler browse.DocumentCompleted, AddressOf Me.browse_done
        AddHandler browse.DownloadBegin, AddressOf Me.DownloadBegin
        AddHandler browse.Error, AddressOf Me.NavigateError
        ' The new browser gets this same method for its own NewWindowRequest, so windows it asks
        ' for also become tabs of this form.
        AddHandler browse.NewWindowRequest, AddressOf Me.WebBrowser_NewWindowRequest
        AddHandler browse.NewWindowCreated, AddressOf Me.WebBrowser_NewWindowOpened
        AddHandler browse.Navigating, AddressOf Me.Busy
        AddHandler browse.DangerousSiteDetected, AddressOf Me.DangerousSite
        AddHandler browse.PluginFailed, AddressOf Me.Pluginfehler
        AddHandler browse.PopupCreated, AddressOf Me.PopUpErstellt
        AddHandler browse.GeolocationPositionRequest, AddressOf Me.Lokalisation
        AddHandler browse.CanGoForwardChanged, AddressOf Me.GoForwardChanged
        AddHandler browse.CanGoBackChanged, AddressOf Me.GoBackChanged
        'JS dialog
        AddHandler browse.ShowJavaScriptAlertPanel, AddressOf Me.WebBrowser_ShowJavaScriptAlertPanel
        AddHandler browse.ShowJavaScriptPromptPanel, AddressOf Me.WebBrowser_ShowJavaScriptPromptPanel
        AddHandler browse.ShowJavaScriptConfirmPanel, AddressOf Me.WebBrowser_ShowJavaScriptConfirmPanel
        AddHandler browse.ProgressChanged, AddressOf Me.Loading
        ready = True
    End Sub

    ''' <summary>
    ''' Attached to NewWindowCreated on each new browser, but has an empty body, so those events
    ''' change nothing.
    ''' </summary>
    Private Sub WebBrowser_NewWindowOpened(ByVal sender As Object, ByVal e As WebKit.NewWindowCreatedEventArgs)

    End Sub

    ''' <summary>
    ''' Reads CanGoForward from the selected tab's browser rather than from sender. An event from a
    ''' tab in the background still sets ToolStripButton2 from the selected tab's state.
    ''' </summary>
    Private Sub GoForwardChanged(ByVal sender As Object, ByVal e As WebKit.CanGoForwardChangedEventArgs)
        If CType(TabControl1.SelectedTab.Controls.Item(0), WebKitBrowser).CanGoForward = True Then
            ToolStripButton2.Enabled = True
        ElseIf CType(TabControl1.SelectedTab.Controls.Item(0), WebKitBrowser).CanGoForward = False Then
            ToolStripButton2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as GoForwardChanged, but uses CanGoBack to enable or disable
    ''' ToolStripButton1.
    ''' </summary>
    Private Sub GoBackChanged(ByVal sender As Object, ByVal e As WebKit.CanGoBackChangedEventArgs)
        If CType(TabControl1.SelectedTab.Controls.Item(0), WebKitBrowser).CanGoBack = True Then
            ToolStripButton1.Enabled = True
        ElseIf CType(TabControl1.SelectedTab.Controls.Item(0), WebKitBrowser).CanGoBack = False Then
            ToolStripButton1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' With popupblocker on, records a popup notice in the next free slot. With it off, shows the
    ''' popup's own browser in a new form.
    ''' </summary>
    Private Sub PopUpErstellt(ByVal sender As Object, ByVal e As WebKit.NewWindowCreatedEventArgs)
        If My.Settings.popupblocker = True Then
            ' A slot n is chosen only when slots 1 to n-1 are used and slots n to 5 are free. For
            ' example, with SlotUsed1 and SlotUsed2 True and 3 to 5 False, slot 3 gets the image
            ' and ToolStripButton8 shows "3".
            If SlotUsed1 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace1.Image = My.Resources.Popup
                Else
                    ' The English image is used when IsEnglish is True, and the other one in every
                    ' other case.
                    NotiPlace1.Image = My.Resources.PopupEng
                End If
                ' ToolStripButton8 switches to the newnot image and shows the number of the slot
                ' just filled.
                ToolStripButton8.Image = My.Resources.newnot
                ' SlotKind1 to SlotKind6 record the kind of notice held in each slot: "popup",
                ' "pluginerror" or "siteblocked".
                SlotKind1 = "popup"
                ToolStripButton8.Text = "1"
                SlotUsed1 = True
            ElseIf SlotUsed1 = True And SlotUsed2 = False And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace2.Image = My.Resources.Popup
                Else
                    NotiPlace2.Image = My.Resources.PopupEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                SlotKind2 = "popup"
                ToolStripButton8.Text = "2"
                SlotUsed2 = True
            ElseIf SlotUsed2 = True And SlotUsed1 = True And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace3.Image = My.Resources.Popup
                Else
                    NotiPlace3.Image = My.Resources.PopupEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                SlotKind3 = "popup"
                ToolStripButton8.Text = "3"
                SlotUsed3 = True
            ElseIf SlotUsed3 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed4 = False And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace4.Image = My.Resources.Popup
                Else
                    NotiPlace4.Image = My.Resources.PopupEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                SlotKind4 = "popup"
                ToolStripButton8.Text = "4"
                SlotUsed4 = True
            ElseIf SlotUsed4 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed5 = False Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace5.Image = My.Resources.Popup
                Else
                    NotiPlace5.Image = My.Resources.PopupEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                SlotKind5 = "popup"
                ToolStripButton8.Text = "5"
                SlotUsed5 = True
            ElseIf SlotUsed5 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed4 = True And SlotUsed5 = True Then
                If My.Settings.IsEnglish = False Then
                    NotiPlace6.Image = My.Resources.Popup
                Else
                    NotiPlace6.Image = My.Resources.PopupEng
                End If
                ToolStripButton8.Image = My.Resources.newnot
                SlotKind6 = "popup"
                ToolStripButton8.Text = "6"
            End If
            ' The sound plays after any popup notice, even when none of the slot branches matched.
            If Not My.Settings.AudioChecker = False Then
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
            End If
        ElseIf My.Settings.popupblocker = False Then
            ' The form is shown first, and the browser from the event is then docked into it. The
            ' window is titled "elnevio" and sized 635 wide by 566 high.
            Dim Popup As New System.Windows.Forms.Form()
            Popup.Show()
            ' This is the browser WebKit created for the popup, not a new one, so the page it
            ' already holds is what appears.
            Dim webb As WebKit.WebKitBrowser = e.WebKitBrowser
            webb.AllowDownloads = True
            webb.Visible = True

            webb.Name = "browser"
            webb.Dock = DockStyle.Fill
            Popup.Controls.Add(webb)
            Popup.Icon = My.Resources.oxygenelnevio
            Popup.Height = 566
            Popup.Width = 635
            Popup.Text = "elnevio"
        End If
    End Sub

    ''' <summary>
    ''' Runs the same slot sequence as the popup handler, with the PluginError images and the kind
    ''' "pluginerror". It fills a slot whatever the popupblocker setting is.
    ''' </summary>
    Private Sub Pluginfehler(ByVal sender As Object, ByVal e As WebKit.PluginFailedErrorEventArgs)

        ' Slot 1 is taken whenever it is free, regardless of the other flags.
        If SlotUsed1 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace1.Image = My.Resources.PluginError
            Else
                NotiPlace1.Image = My.Resources.PluginErrorEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind1 = "pluginerror"
            ToolStripButton8.Text = "1"
            SlotUsed1 = True
        ElseIf SlotUsed1 = True And SlotUsed2 = False And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace2.Image = My.Resources.PluginError
            Else
                NotiPlace2.Image = My.Resources.PluginErrorEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind2 = "pluginerror"
            ToolStripButton8.Text = "2"
            SlotUsed2 = True
        ElseIf SlotUsed2 = True And SlotUsed1 = True And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace3.Image = My.Resources.PluginError
            Else
                NotiPlace3.Image = My.Resources.PluginErrorEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind3 = "pluginerror"
            ToolStripButton8.Text = "3"
            SlotUsed3 = True
        ElseIf SlotUsed3 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed4 = False And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace4.Image = My.Resources.PluginError
            Else
                NotiPlace4.Image = My.Resources.PluginErrorEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind4 = "pluginerror"
            ToolStripButton8.Text = "4"
            SlotUsed4 = True
        ElseIf SlotUsed4 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace5.Image = My.Resources.PluginError
            Else
                NotiPlace5.Image = My.Resources.PluginErrorEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind5 = "pluginerror"
            ToolStripButton8.Text = "5"
            SlotUsed5 = True
        ElseIf SlotUsed5 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed4 = True And SlotUsed5 = True Then
            If My.Settings.IsEnglish = False Then
                NotiPlace6.Image = My.Resources.PluginError
            Else
                NotiPlace6.Image = My.Resources.PluginErrorEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind6 = "pluginerror"
            ToolStripButton8.Text = "6"
        End If
        ' The sound depends only on AudioChecker, not on whether a slot was filled.
        If Not My.Settings.AudioChecker = False Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        End If
    End Sub

    ''' <summary>
    ''' Handles DangerousSiteDetected, whose sender is the browser that found the site. The site
    ''' filter calls it without arguments, for the selected tab.
    ''' </summary>
    Private Sub DangerousSite(Optional ByVal sender As Object = Nothing, Optional ByVal e As EventArgs = Nothing)
        ' That browser, or else the selected tab, is moved to about:blank before the notice is shown.
        CType(If(sender, TabControl1.SelectedTab.Controls.Item(0)), WebKitBrowser).Navigate("about:blank")
        ' Uses the same slot order as the popup and plugin handlers, with the Siteblocked images
        ' and the kind "siteblocked". Each call moves a browser to about:blank first, even when
        ' only slot 6 gets overwritten.
        If SlotUsed1 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace1.Image = My.Resources.Siteblocked
            Else
                NotiPlace1.Image = My.Resources.SiteblockedEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind1 = "siteblocked"
            ToolStripButton8.Text = "1"
            SlotUsed1 = True
        ElseIf SlotUsed1 = True And SlotUsed2 = False And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace2.Image = My.Resources.Siteblocked
            Else
                NotiPlace2.Image = My.Resources.SiteblockedEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind2 = "siteblocked"
            ToolStripButton8.Text = "2"
            SlotUsed2 = True
        ElseIf SlotUsed2 = True And SlotUsed1 = True And SlotUsed3 = False And SlotUsed4 = False And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace3.Image = My.Resources.Siteblocked
            Else
                NotiPlace3.Image = My.Resources.SiteblockedEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind3 = "siteblocked"
            ToolStripButton8.Text = "3"
            SlotUsed3 = True
        ElseIf SlotUsed3 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed4 = False And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace4.Image = My.Resources.Siteblocked
            Else
                NotiPlace4.Image = My.Resources.SiteblockedEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind4 = "siteblocked"
            ToolStripButton8.Text = "4"
            SlotUsed4 = True
        ElseIf SlotUsed4 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed5 = False Then
            If My.Settings.IsEnglish = False Then
                NotiPlace5.Image = My.Resources.Siteblocked
            Else
                NotiPlace5.Image = My.Resources.SiteblockedEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind5 = "siteblocked"
            ToolStripButton8.Text = "5"
            SlotUsed5 = True
        ElseIf SlotUsed5 = True And SlotUsed1 = True And SlotUsed2 = True And SlotUsed3 = True And SlotUsed4 = True And SlotUsed5 = True Then
            If My.Settings.IsEnglish = False Then
                NotiPlace6.Image = My.Resources.Siteblocked
            Else
                NotiPlace6.Image = My.Resources.SiteblockedEng
            End If
            ToolStripButton8.Image = My.Resources.newnot
            SlotKind6 = "siteblocked"
            ToolStripButton8.Text = "6"
        End If
        ' As in the other notice handlers, AudioChecker alone decides whether the Asterisk sound
        ' plays.
        If Not My.Settings.AudioChecker = False Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        End If
    End Sub

    ''' <summary>
    ''' The download arrives as a whole byte array in e.Download. If the user picks a file, it is
    ''' written there with append False, which replaces any existing file. If the dialog is
    ''' cancelled, the bytes are discarded.
    ''' </summary>
    Private Sub DownloadBegin(ByVal sender As Object, ByVal e As WebKit.FileDownloadBeginEventArgs)
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllBytes(SaveFileDialog1.FileName, e.Download, False)
        End If
    End Sub

    ''' <summary>
    ''' Attached to every tab's ProgressChanged without checking sender, so loading in any tab moves
    ''' the single ladebalken bar.
    ''' </summary>
    Private Sub Loading(ByVal sender As Object, ByVal e As WebKit.ProgressChangesEventArgs)
        ' EstimatedProgress runs from 0 to 1, and only a finished load (exactly 1) hides the bar.
        ' Any other value sets the width as a share of border.Width; with border.Width 800 and
        ' EstimatedProgress 0.5, the width is 800 * 0.5 = 400.
        If e.EstimatedProgress = 1 Then
            ladebalken.Visible = False
        Else
            ladebalken.Visible = True
            ' The product is a Double, and assigning it to the Integer Width rounds it half to
            ' even. With border.Width 801 and progress 0.5, 400.5 becomes 400.
            ladebalken.Width = border.Width * e.EstimatedProgress

        End If
    End Sub

End Class
