' Manages the form's browser tabs: each new tab gets its own WebKitBrowser, configured from
' My.Settings and wired to the form's event handlers, and closing a tab can remember its address
' for restoring. Navigation events drive the toolbar and titles: Busy runs when a load starts, and
' browse_done runs when it completes, updating the address box, tab and window text and history,
' and resolving the about:favN shortcuts. The handlers here read the browser from
' TabControl1.SelectedTab.Controls(0) rather than from the sender, so they assume the event's
' browser is the selected tab's first control. tabCount is shared by adding and closing and has to
' match the number of pages.
Imports System
Imports System.Windows.Forms
Imports System.Threading
Imports System.ComponentModel
Imports System.Drawing
Imports WebKit
Imports System.Net
Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to 0 by Busy each time Timer4 is started for a new navigation.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Address of the last completed page, rebuilt as a Uri at the end of browse_done just before
    ''' ShowFavicon is called.
    ''' </summary>
    Dim url As Uri

    ''' <summary>
    ''' Its checked state is the full-screen flag: while checked, Busy shows MenuStrip1, ToolStrip1,
    ''' Panel6 and StatusStrip1 during a load, and the completion handlers hide them again.
    ''' </summary>
    Friend WithEvents VollbildmodusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A single panel that is reparented onto every newly created tab page together with
    ''' ToolStrip1, so it sits on the most recently added tab.
    ''' </summary>
    Friend WithEvents border As System.Windows.Forms.Panel
    ''' <summary>
    ''' Enabled when a tab that is not a fresh start page is closed and its address is kept in
    ''' lasttab.
    ''' </summary>
    Friend WithEvents TabWiederherstellenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Navigating handler. When StartUpChecker is True, it stops the selected tab's load at once
    ''' and skips the other updates, though ToolStripButton7 still gets the loading image first.
    ''' </summary>
    Private Sub Busy(sender As Object, e As WebKitBrowserNavigatingEventArgs)
        ToolStripButton7.Image = My.Resources.browserloading
        If My.Settings.StartUpChecker = True Then
            ' Stops the selected tab's browser, which is the navigating one only while that tab is
            ' selected.
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Stop()
        Else
            If Eggtimer Then
                counter = 0
                ' Restarting from 0 makes every navigation count from zero; browse_done stops
                ' Timer4 again when Eggtimer is set.
                Timer4.Start()
            End If
            ' The cross image marks a load in progress; the completion handlers put the arrow
            ' image back.
            ToolStripButton4.Image = My.Resources.cross
            ' In full-screen mode the bars stay visible only while a page loads.
            If VollbildmodusToolStripMenuItem.Checked = True Then
                MenuStrip1.Visible = True
                ToolStrip1.Visible = True
                Panel6.Visible = True
                StatusStrip1.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Completion handler that shows the URL, resets the button image, hides the bars in
    ''' full-screen mode and shortens the tab text to at most 20 title characters plus "...".
    ''' </summary>
    Private Sub Done(sender As Object, e As WebBrowserDocumentCompletedEventArgs)
        ToolStripComboBox1.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.ToString()
        ToolStripButton4.Image = My.Resources.arrow
        If VollbildmodusToolStripMenuItem.Checked = True Then
            MenuStrip1.Visible = False
            ToolStrip1.Visible = False
            Panel6.Visible = False
            StatusStrip1.Visible = False
        End If
        Dim titel As String = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentTitle
        ' Example: a 25-character title becomes its first 20 characters plus "...", 23 in all; a
        ' title of exactly 20 passes this test unchanged.
        If titel.Length <= 20 Then
            TabControl1.SelectedTab.Text = titel
        Else
            ' Reached only when the length exceeds 20, so this test always holds.
            If titel.Length >= 20 Then
                TabControl1.SelectedTab.Text = titel.Substring(0, 20)
                TabControl1.SelectedTab.Text = TabControl1.SelectedTab.Text + "..."
            End If
        End If


    End Sub
    ''' <summary>
    ''' Shared by four menu items. ready is False while the tab is built and set back to True as the
    ''' last step, so it stays False if any step throws.
    ''' </summary>
    Private Sub NeuerTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuerTabToolStripMenuItem.Click, NewTabToolStripMenuItem.Click, TabHinzufügenToolStripMenuItem.Click, TabHinzufügenToolStripMenuItem1.Click
        ready = False
        Dim b As New WebKitBrowser
        b.AllowDownloads = True
        ' Every browser gets the same name; the handlers find it by position, Controls(0), not by
        ' name.
        b.Name = "b1"
        b.Dock = DockStyle.Fill
        b.ContextMenuStrip = ContextMenuStrip2
        ' The page key is tabCount as text and the label counts from 1, so tabCount 2 gives key
        ' "2" and text "Tab 3"; the label is replaced further down by the localized new-tab text.
        TabControl1.TabPages.Add(CStr(tabCount), "Tab " & (tabCount + 1))
        ' SelectTab(tabCount) finds the new page only while tabCount equals the page count before
        ' the Add, so tabCount must go up by one for each added page and down by one for each
        ' removed page.
        TabControl1.SelectTab(tabCount)
        ' Added before border and ToolStrip1 are moved in, so the browser is Controls(0) of this
        ' page, the index every handler casts.
        TabControl1.SelectedTab.Controls.Add(b)

        ' border and ToolStrip1 are single controls, so moving them here takes them off the tab
        ' that held them before.
        border.Parent = TabControl1.SelectedTab
        ToolStrip1.Parent = TabControl1.SelectedTab
        ' Incremented only after SelectTab has used the old value.
        tabCount = tabCount + 1
        ' Closing is enabled again here because TabEntfernenToolStripMenuItem_Click disables it
        ' when only one tab is left.
        TabEntfernenToolStripMenuItem.Enabled = True
        TabLöschenToolStripMenuItem.Enabled = True
        ' All handlers are attached to this browser, but the ones shown here act on whichever tab
        ' is selected when the event arrives.
        AddHandler b.DownloadBegin, AddressOf DownloadBegin
        AddHandler b.Error, AddressOf NavigateError
        AddHandler b.NewWindowRequest, AddressOf WebBrowser_NewWindowRequest
        AddHandler b.NewWindowCreated, AddressOf WebBrowser_NewWindowOpened
        AddHandler b.DocumentCompleted, AddressOf browse_done
        AddHandler b.Navigating, AddressOf Busy
        AddHandler b.ProgressChanged, AddressOf Loading
        AddHandler b.DangerousSiteDetected, AddressOf DangerousSite
        AddHandler b.PluginFailed, AddressOf Pluginfehler
        AddHandler b.PopupCreated, AddressOf PopUpErstellt
        AddHandler b.GeolocationPositionRequest, AddressOf Lokalisation
        AddHandler b.CanGoForwardChanged, AddressOf GoForwardChanged
        AddHandler b.CanGoBackChanged, AddressOf GoBackChanged
        AddHandler b.ShowJavaScriptAlertPanel, AddressOf WebBrowser_ShowJavaScriptAlertPanel
        AddHandler b.ShowJavaScriptPromptPanel, AddressOf WebBrowser_ShowJavaScriptPromptPanel
        AddHandler b.ShowJavaScriptConfirmPanel, AddressOf WebBrowser_ShowJavaScriptConfirmPanel
        ' The new tab is selected and b is its first control, so each cast below reaches b; these
        ' options are read from My.Settings when the tab is created.
        If My.Settings.cookie = True Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).AllowCookies = True
        ElseIf My.Settings.cookie = False Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).AllowCookies = False
        End If
        If My.Settings.actuallyjava = True Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).UseJavaScript = True
        ElseIf My.Settings.actuallyjava = False Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).UseJavaScript = False
        End If
        If My.Settings.useplugin = True Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.AllowPlugins = True
        ElseIf My.Settings.useplugin = False Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.AllowPlugins = False
        End If
        If My.Settings.usecache = True Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.UseCache = True
        ElseIf My.Settings.usecache = False Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.UseCache = False
        End If
        If My.Settings.loadimages = True Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.LoadImages = True
        ElseIf My.Settings.loadimages = False Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Preferences.LoadImages = False
        End If
        ' The start page is HTML from the resources, English or German by IsEnglish, loaded as
        ' DocumentText instead of from an address.
        If My.Settings.IsEnglish = True Then
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.speedtab3eng
        Else
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.speedtab3
        End If
        ' These exact labels, "New Tab" and "Neuer Tab", are what
        ' TabEntfernenToolStripMenuItem_Click compares against to close a tab without remembering
        ' it.
        If My.Settings.IsEnglish = True Then
            TabControl1.SelectedTab.Text = "New Tab"
            If Incognito = True Then
                Me.Text = "New Tab - elnevio (Incognito)"
            Else
                Me.Text = "New Tab - elnevio"
            End If
        Else
            TabControl1.SelectedTab.Text = "Neuer Tab"
            If Incognito = True Then
                Me.Text = "Neuer Tab - elnevio (Incognito)"
            Else
                Me.Text = "Neuer Tab - elnevio"
            End If
        End If
        ToolStripButton7.Image = My.Resources.littletab
        ' Image index 1 and the littletab button image mark a start page; NavigateError uses index
        ' 2 for an error page.
        TabControl1.SelectedTab.ImageIndex = 1
        ready = True

    End Sub
    ''' <summary>
    ''' DocumentCompleted handler. In order, it stops Timer4, shows the address, sets tab and window
    ''' titles, hides the progress bar, redirects about:favN shortcuts, swaps about:blank for the
    ''' start page, records new addresses and finally shows the favicon.
    ''' </summary>
    Private Sub browse_done(Sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        If Eggtimer Then
            Timer4.Stop()
        End If
        Dim title As String
        ' If reading the address throws, the box keeps its old text and the handler carries on.
        Try
            ToolStripComboBox1.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri
        Catch ex As Exception
        End Try
        ToolStripButton4.Image = My.Resources.arrow
        ' The tab gets the full title here; it is shortened only on the new-address paths below.
        TabControl1.SelectedTab.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentTitle
        If Incognito = True Then
            Me.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentTitle + " " + "- elnevio (Incognito)"
        Else
            Me.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentTitle + " " + "- elnevio"
        End If
        ' The progress bar is hidden only once the browser reports no load in progress.
        If DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).IsBusy = False Then
            ProgressBar1.Visible = False
        End If
        ' about:fav1 to about:fav9 map to the settings L1 to L9. Example: opening about:fav3 with
        ' L3 empty shows the localized message and loads the homepage; with L3 set, it loads L3's
        ' address. Either Navigate starts a new load, so this handler runs again for the target
        ' page.
        If DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav1" Then
            If My.Settings.L1 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L1)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav2" Then
            If My.Settings.L2 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L2)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav3" Then
            If My.Settings.L3 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L3)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav4" Then
            If My.Settings.L4 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L4)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav5" Then
            If My.Settings.L5 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L5)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav6" Then
            If My.Settings.L6 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L6)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav7" Then
            If My.Settings.L7 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L7)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav8" Then
            If My.Settings.L8 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L8)
            End If

        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:fav9" Then
            If My.Settings.L9 = "" Then
                If My.Settings.IsEnglish = False Then
                    MsgBox("Sie müssen erst eine Website für diesen Schnellzugriff einstellen.")
                ElseIf My.Settings.IsEnglish = True Then
                    MsgBox("You have to set up a website for this shortcut first.")
                End If
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.homepage)
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate(My.Settings.L9)
            End If

        End If
        ' A blank page is replaced by the localized start page and gets the same tab text, icon
        ' and window title as a newly created tab.
        If DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri = "about:blank" Then
            If My.Settings.IsEnglish = True Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.speedtab3eng
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.speedtab3
            End If
            ToolStripButton7.Image = My.Resources.littletab
            TabControl1.SelectedTab.ImageIndex = 1
            If My.Settings.IsEnglish = True Then
                TabControl1.SelectedTab.Text = "New Tab"
                If Incognito = True Then
                    Me.Text = "New Tab - elnevio (Incognito)"
                Else
                    Me.Text = "New Tab - elnevio"
                End If
            Else
                TabControl1.SelectedTab.Text = "Neuer Tab"
                If Incognito = True Then
                    Me.Text = "Neuer Tab - elnevio (Incognito)"
                Else
                    Me.Text = "Neuer Tab - elnevio"
                End If
            End If
        End If
        ' Taken after the redirects above, for the title shortening below.
        title = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentTitle
        ' An address already in the combo box only updates the text. A new address is kept out of
        ' the combo box and out of the history in incognito mode, and is added to both otherwise.
        ' PrivateBrowsing is set only on this new-address path.
        If ToolStripComboBox1.Items.Contains(DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri) Then
            ToolStripComboBox1.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri
        ElseIf Incognito = True Then
            ' Private browsing is turned on for the tab, and the address is shown but not added to
            ' the combo box or to VerlaufAgent.
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).PrivateBrowsing = True
            ToolStripComboBox1.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri
            ' Titles of up to 20 characters are used as they are.
            If title.Length <= 20 Then
                TabControl1.SelectedTab.Text = title
            Else
                If title.Length >= 20 Then
                    Try
                        ' In this branch the tab ends with the full title in both outcomes,
                        ' because the line after the appended "..." and the catch both assign it.
                        TabControl1.SelectedTab.Text = TabControl1.SelectedTab.Text.Substring(0, 30)
                        TabControl1.SelectedTab.Text = TabControl1.SelectedTab.Text + "..."
                        TabControl1.SelectedTab.Text = title
                    Catch ex As Exception
                        TabControl1.SelectedTab.Text = title
                    End Try

                End If
            End If
        Else
            ' Outside incognito, private browsing is switched off for this browser whenever a new
            ' address is recorded.
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).PrivateBrowsing = False
            ToolStripComboBox1.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri
            Try
                If title.Length <= 20 Then
                    TabControl1.SelectedTab.Text = title
                Else
                    If title.Length >= 20 Then
                        Try
                            ' Example: a 45-character title leaves the first 30 characters plus
                            ' "...", 33 in all; a 25-character title makes Substring throw and the
                            ' catch puts the full 25-character title back.
                            TabControl1.SelectedTab.Text = TabControl1.SelectedTab.Text.Substring(0, 30)
                            TabControl1.SelectedTab.Text = TabControl1.SelectedTab.Text + "..."
                        Catch ex As Exception
                            TabControl1.SelectedTab.Text = title
                        End Try

                    End If
                End If
            Catch ex As Exception
                TabControl1.SelectedTab.Text = title
            End Try
            ' The address is added to the combo box list and the VerlaufAgent history together, so
            ' an address already in the list is not added to either again.
            ToolStripComboBox1.Items.Add(DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri)
            My.Settings.VerlaufAgent.Add(DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri)
        End If
        ' SmartSaveSaver is overwritten with the address-box text on each completion.
        My.Settings.SmartSaveSaver = ToolStripComboBox1.Text
        If VollbildmodusToolStripMenuItem.Checked = True Then
            MenuStrip1.Visible = False
            ToolStrip1.Visible = False
            Panel6.Visible = False
            StatusStrip1.Visible = False
        End If
        ' Rebuilt from the browser's absolute URI for ShowFavicon, which runs next.
        url = New Uri(DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri)
        ShowFavicon()
    End Sub
    ''' <summary>
    ''' Error handler. InStr returns 0 when the text is absent, so the error page is shown only when
    ''' the address box contains neither "youtube.com" nor "youtube.de".
    ''' </summary>
    Private Sub NavigateError(Sender As Object, e As WebKitBrowserErrorEventArgs)
        If (InStr(ToolStripComboBox1.Text, "youtube.com") = 0) AndAlso (InStr(ToolStripComboBox1.Text, "youtube.de") = 0) Then

            If My.Settings.IsEnglish = True Then
                ' The check above uses the address-box text, not the failing address in e; the
                ' error page is loaded into the selected tab.
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.NavigateErroreng
            Else
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).DocumentText = My.Resources.NavigateError
            End If
            ' Index 2 and the sadtab image mark an error page, and e.Description is shown in
            ' Label78.
            TabControl1.SelectedTab.ImageIndex = 2
            ToolStripButton7.Image = My.Resources.sadtab
            Label78.Text = e.Description
        End If
    End Sub
    ''' <summary>
    ''' With tabCount at 1, the three close items are only disabled and the tab stays open.
    ''' </summary>
    Private Sub TabEntfernenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabEntfernenToolStripMenuItem.Click, CloseTabToolStripMenuItem.Click
        If tabCount = 1 Then
            TabEntfernenToolStripMenuItem.Enabled = False
            TabLöschenToolStripMenuItem.Enabled = False
            TabLöschenToolStripMenuItem1.Enabled = False
        Else
            If My.Settings.IsEnglish = False Then
                ' Only the label of the current language counts, so with English on a "Neuer Tab"
                ' page is remembered like any other page.
                If TabControl1.SelectedTab.Text = "Neuer Tab" Then

                    ' Exit Sub skips the shared removal at the end, so each path removes exactly
                    ' one page and decrements tabCount once.
                    RemoveSelectedTab()
                    tabCount = tabCount - 1
                    Exit Sub
                Else
                    ' lasttab holds just the last closed address; each close of a non-start tab
                    ' overwrites it.
                    lasttab = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri
                    TabWiederherstellenToolStripMenuItem.Enabled = True
                End If
            ElseIf My.Settings.IsEnglish = True Then
                If TabControl1.SelectedTab.Text = "New Tab" Then

                    RemoveSelectedTab()
                    tabCount = tabCount - 1
                    Exit Sub
                Else
                    lasttab = DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Url.AbsoluteUri
                    TabWiederherstellenToolStripMenuItem.Enabled = True
                End If
            End If

            ' Example: with 3 tabs, closing one removes the selected page and leaves tabCount at
            ' 2, matching the page count again.
            RemoveSelectedTab()
            tabCount = tabCount - 1
        End If

    End Sub

End Class
