Imports System.IO

Public Class StartTests
    Inherits Browser

    <Fact>
    Public Sub Start_shows_one_tab_with_the_speed_dial()
        Dim main = Start()
        ' The tab title changes only once the speed dial page has loaded, so it is polled.
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Neuer Tab")
        Assert.Equal(1, main.TabControl1.TabCount)
        ' The address box shows about:blank even though the speed dial page, with its about:fav9
        ' link, is what the tab displays.
        Assert.Equal("about:blank", main.ToolStripComboBox1.Text)
        Assert.Contains("about:fav9", Tab(main).DocumentText)
        Assert.Equal("Neuer Tab - elnevio", main.Text)
    End Sub

    <Fact>
    Public Sub English_start_shows_english_texts_user_and_speed_dial()
        ' Language and name must be set before Start, because the start-up texts are chosen from
        ' them.
        Settings.IsEnglish = True
        Settings.username = "Bob"
        Dim main = Start()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "New Tab")
        Assert.Equal("New Tab - elnevio", main.Text)
        Assert.Contains("Speed dial", Tab(main).DocumentText)
        Assert.Equal("Bob", main.USERToolStripMenuItem.Text)
        Assert.Equal("Restore tab", main.TabWiederherstellenToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub Resize_keeps_the_size_and_close_hides_to_the_tray_until_quit()
        Dim main = Start()
        main.Size = New Drawing.Size(900, 600)
        ' Resizing writes the width into Settings.X at once, and the address box follows: a 900
        ' wide window gives 700 here.
        Assert.Equal(900, Settings.X)
        Assert.Equal(700, main.ToolStripComboBox1.Width)
        ' With keeprun set, Close hides the window instead of disposing it, so the tray menu can
        ' bring it back.
        Settings.keeprun = True
        main.Close()
        Assert.False(main.IsDisposed)
        Assert.False(main.Visible)
        main.ElnevioÖffnenToolStripMenuItem.PerformClick()
        Assert.True(main.Visible)
        ' Quitting from the tray menu is what actually disposes the form.
        main.BeendenToolStripMenuItem1.PerformClick()
        Assert.True(main.IsDisposed)
        ' Mono leaves a NotifyIcon out of its form's container, so the form does not dispose it.
        main.NotifyIcon1.Dispose()
    End Sub

    <Fact>
    Public Sub Program_config_gives_each_setting_its_default_for_Mono_to_save()
        ' The program's own config file is read so its defaults can be compared with the built-in
        ' ones.
        Dim config = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(elnevio.Form1).Assembly.Location)
        Dim kept = CType(config.GetSection("applicationSettings/elnevio.My.MySettings"), Configuration.ClientSettingsSection).Settings
        For Each setting As Configuration.SettingsProperty In Settings.Properties
            ' Each setting's stored XML is turned back into a value; a setting missing from the
            ' file makes Get return Nothing and the test fails with an exception.
            Dim stored As New Configuration.SettingsPropertyValue(setting) With {.SerializedValue = kept.Get(setting.Name).Value.ValueXml.InnerXml}
            Assert.Equal(New Configuration.SettingsPropertyValue(setting).PropertyValue, stored.PropertyValue)
        Next
    End Sub

    <Fact>
    Public Sub Start_with_an_address_opens_that_page()
        ' The address must be set before Start, so the first tab opens it instead of the speed
        ' dial.
        CommandLine(Page("first.html", "Erste Seite"))
        Dim main = Start()
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Erste Seite")
        ' The address box shows the page's absolute file URI.
        Assert.Equal(New Uri(Path.Combine(Pages, "first.html")).AbsoluteUri, main.ToolStripComboBox1.Text)
    End Sub
End Class

Public Class FirstRunTests
    Inherits Browser

    <Fact>
    Public Sub First_run_asks_name_and_language_then_pages_load()
        ' StartUpChecker marks a first run, so the form is shown directly rather than through
        ' Start, and Settle lets the start-up dialog come up.
        Settings.StartUpChecker = True
        Dim main = Forms.Form1
        main.Show()
        Settle()
        Assert.True(Forms.startup.Visible)
        ' While the dialog is open the tab keeps its placeholder title "Tab 1".
        Assert.Equal("Tab 1", main.TabControl1.SelectedTab.Text)
        Forms.startup.TextBox1.Text = "Anna"
        ' Index 1 picks English, as the IsEnglish assertion below confirms.
        Forms.startup.ComboBox1.SelectedIndex = 1
        Forms.startup.Button1.PerformClick()
        Assert.False(Settings.StartUpChecker)
        Assert.Equal("Anna", Settings.username)
        Assert.True(Settings.IsEnglish)
        Tab(main).Navigate(Page("after.html", "Danach"))
        WaitFor(Function() main.TabControl1.SelectedTab.Text = "Danach")
    End Sub
End Class

Public Class UpdateTests
    Inherits Browser

    <Fact>
    Public Sub A_newer_served_version_gives_a_notice()
        ' The served file is given a higher version, and Finally writes "0.0.1" back so later
        ' tests see an older one again.
        File.WriteAllText(Path.Combine(Pages, "updatestring.txt"), "999.0")
        Try
            Dim main = Start()
            ' The button text becomes "1" once the update check has added its notice.
            WaitFor(Function() main.ToolStripButton8.Text = "1")
            main.ToolStripButton8.PerformClick()
            Click(main.NotiPlace1)
            Assert.True(Forms.Form29.Visible)
            Assert.Equal("Eine neuere Version ist verfügbar: 999.0", Forms.Form29.Label2.Text)
        Finally
            File.WriteAllText(Path.Combine(Pages, "updatestring.txt"), "0.0.1")
        End Try
    End Sub

    <Fact>
    Public Sub An_older_served_version_gives_none()
        Dim main = Start()
        ' The text is taken before Settle, so an unchanged value afterwards shows that the
        ' background check added nothing.
        Dim before As String = main.ToolStripButton8.Text
        Settle()
        Assert.Equal(before, main.ToolStripButton8.Text)
        ' A manual check reports in Form29 that no update is needed.
        main.UpdateToolStripMenuItem.PerformClick()
        Assert.Equal("elnevio ist auf dem neuesten Stand.", Forms.Form29.Label2.Text)
    End Sub
End Class
