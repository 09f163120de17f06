Imports System.Net
Imports System.Drawing.Drawing2D


Imports OpenWebKitSharp
Imports WebKit

Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private tabCount As Integer = 0
    Private inNewWindow As Boolean = False
    Private Eggtimer As Boolean = False
    Private ready As Boolean = False
    Private changer As Boolean = False
    Private iCount As Integer = 0
    Private mover As Boolean = False
    ''' <summary>
    ''' Field initializers run after MyBase.New but before InitializeComponent.
    ''' </summary>
    Private browse As New WebKit.WebKitBrowser()
    Private shutter As Boolean = False
    Private SlotUsed1 As Boolean = False
    Private SlotUsed2 As Boolean = False
    Private SlotUsed3 As Boolean = False
    Private SlotUsed4 As Boolean = False
    Private SlotUsed5 As Boolean = False
    Private SlotKind1 As String = ""
    Private SlotKind2 As String = ""
    Private SlotKind3 As String = ""
    Private SlotKind4 As String = ""
    Private SlotKind5 As String = ""
    Private SlotKind6 As String = ""
    Private lasttab As String = "about:blank"
    Public Incognito As Boolean = False
    Private WC As New System.Net.WebClient()

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not from the finalizer; the
            ' check also covers a form with no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' The smartbox search: the address box text goes to the chosen engine in the selected tab,
    ''' rewritten and encoded as ToolStripButton6_Click does.
    ''' </summary>
    Private Sub search()
        Dim q As String = WebUtility.UrlEncode(ToolStripComboBox1.Text.Replace("ä", "ae").Replace("ü", "ue").Replace("ö", "oe").Replace("ß", "ss"))
        Dim engines As New Dictionary(Of String, String) From {
            {"Google", "http://www.google.de/#sclient=elnevio&q=" & q},
            {"Yahoo", "http://de.search.yahoo.com/search;_ylt=AgSqKdfx2ktMFblyWpd_S3cqrK5_;_ylc=X1MDMjE0MjE1Mzc3MARfcgMyBGZyA3lmcC10LTcwOARuX2dwcwMxMARvcmlnaW4DZGUueWFob28uY29tBHF1ZXJ5A3Rlc3QEc2FvAzE-?vc=&p=" & q & "&toggle=1&cop=mss&ei=UTF-8" & "&fr=yfp-t-708"},
            {"Bing", "http://www.bing.com/search?q=" & q & "&go=&qs=n&sk=&sc=8-8&form=QBLH&filt=all"},
            {"Wikipedia", "http://de.wikipedia.org/w/index.php?title=Spezial%3ASuche&search=" & q & "&fulltext=1"},
            {"DuckDuckGo", "http://duckduckgo.com/?q=" & q},
            {"YouTube", "http://www.youtube.com/results?search_query=" & q},
            {"Amazon", "http://www.amazon.com/s/field-keywords=" & q}}
        If engines.ContainsKey(My.Settings.searchengine) Then
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(engines(My.Settings.searchengine))
        End If
    End Sub

    ''' <summary>
    ''' Shows the favicon of the page just loaded. Without one, the tab picture stays as it is.
    ''' </summary>
    Private Sub ShowFavicon()
        Dim favicon As Image = GetFavicon(url)
        If favicon IsNot Nothing Then
            ToolStripButton7.Image = favicon
        End If
    End Sub

    Private Sub LeLennyFace()
        lenny.Show()
    End Sub

    ''' <summary>
    ''' Puts a notice into the next free slot, as Pluginfehler does, and records its kind.
    ''' </summary>
    Private Sub SlotNotice(ByVal German As Image, ByVal English As Image, ByVal kind As String)
        Dim picture As Image = If(My.Settings.IsEnglish, English, German)
        If SlotUsed1 = False Then
            NotiPlace1.Image = picture
            SlotKind1 = kind
            ToolStripButton8.Text = "1"
            SlotUsed1 = True
        ElseIf SlotUsed2 = False Then
            NotiPlace2.Image = picture
            SlotKind2 = kind
            ToolStripButton8.Text = "2"
            SlotUsed2 = True
        ElseIf SlotUsed3 = False Then
            NotiPlace3.Image = picture
            SlotKind3 = kind
            ToolStripButton8.Text = "3"
            SlotUsed3 = True
        ElseIf SlotUsed4 = False Then
            NotiPlace4.Image = picture
            SlotKind4 = kind
            ToolStripButton8.Text = "4"
            SlotUsed4 = True
        ElseIf SlotUsed5 = False Then
            NotiPlace5.Image = picture
            SlotKind5 = kind
            ToolStripButton8.Text = "5"
            SlotUsed5 = True
        Else
            NotiPlace6.Image = picture
            SlotKind6 = kind
            ToolStripButton8.Text = "6"
        End If
        ToolStripButton8.Image = My.Resources.newnot
        If My.Settings.AudioChecker = True Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        End If
    End Sub

    ''' <summary>
    ''' A page asks for the position: the location setting allows or refuses it, and a notice says
    ''' which.
    ''' </summary>
    Private Sub Lokalisation(ByVal sender As Object, ByVal e As WebKit.GeolocationRequestEventArgs) Handles WebKitBrowser1.GeolocationPositionRequest
        e.Allow = My.Settings.location
        If My.Settings.location = True Then
            SlotNotice(My.Resources.LocationYes, My.Resources.LocationYesEng, "location")
        Else
            SlotNotice(My.Resources.LocationNo, My.Resources.LocationNoEng, "location")
        End If
    End Sub

    Private Sub WebBrowser_ShowJavaScriptAlertPanel(ByVal sender As Object, ByVal e As WebKit.ShowJavaScriptAlertPanelEventArgs)
        MsgBox(e.Message)
    End Sub

    Private Sub WebBrowser_ShowJavaScriptPromptPanel(ByVal sender As Object, ByVal e As WebKit.ShowJavaScriptPromptPanelEventArgs)
        e.ReturnValue = InputBox(e.Message, "elnevio", e.DefaultValue)
    End Sub

    Private Sub WebBrowser_ShowJavaScriptConfirmPanel(ByVal sender As Object, ByVal e As WebKit.ShowJavaScriptConfirmPanelEventArgs)
        e.ReturnValue = (MsgBox(e.Message, MsgBoxStyle.YesNo) = MsgBoxResult.Yes)
    End Sub

    ''' <summary>
    ''' The answer of the update check started in Form1_Load. A failed check changes nothing.
    ''' </summary>
    Private Sub WC_DownloadCompleted(ByVal sender As Object, ByVal e As System.Net.DownloadStringCompletedEventArgs)
        If e.Error Is Nothing AndAlso Form29.IsNewer(e.Result) Then
            SlotNotice(My.Resources.Update, My.Resources.UpdateEng, "update")
        End If
    End Sub

    ''' <summary>
    ''' The "Mehr..." button opens the main menu under itself.
    ''' </summary>
    Private Sub ToolStripButton5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        MainStrip.Show(ToolStrip1, New Point(ToolStripButton5.Bounds.Left, ToolStripButton5.Bounds.Bottom))
    End Sub

    Private Sub AktualisierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AktualisierenToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Reload()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click, SearchOnPageToolStripMenuItem.Click
        searchpan.Visible = True
    End Sub

    ''' <summary>
    ''' Opens a new tab on the address of the tab closed last.
    ''' </summary>
    Private Sub TabWiederherstellenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabWiederherstellenToolStripMenuItem.Click, RestoreTabToolStripMenuItem.Click
        NeuerTabToolStripMenuItem_Click(sender, e)
        CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(lasttab)
    End Sub

    Private Sub FocusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FocusBarToolStripMenuItem.Click
        ToolStripComboBox1.Focus()
        ToolStripComboBox1.SelectAll()
    End Sub

    Private Sub InspectPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InspectPageToolStripMenuItem.Click, WebsiteUntersuchenToolStripMenuItem.Click
        DevTools.Show()
    End Sub

    ''' <summary>
    ''' The history page of the Settings window.
    ''' </summary>
    Friend Sub ShowHistoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHistoreToolStripMenuItem.Click, VerlaufToolStripMenuItem.Click
        Settings.Show()
        If My.Settings.IsEnglish = True Then
            Settings.Text = "History"
        Else
            Settings.Text = "Verlauf"
        End If
        Settings.PanHistory.Visible = True
        Settings.PictureBox1.Location = New Point(190, 0)
    End Sub

    Private Sub DownloadsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadsToolStripMenuItem.Click, ShowDownloadsToolStripMenuItem.Click
        Process.Start(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads"))
    End Sub

    ''' <summary>
    ''' The items of the site toolbars open that page of their site in the selected tab.
    ''' </summary>
    Private Sub SitePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HauptseiteToolStripMenuItem.Click, BenachrichtigungenToolStripMenuItem.Click, MeineFreundeToolStripMenuItem.Click, NachrichtenToolStripMenuItem.Click, GruppenToolStripMenuItem.Click, HauptseiteToolStripMenuItem1.Click, VerbindeToolStripMenuItem.Click, EntdeckeToolStripMenuItem.Click, HotToolStripMenuItem.Click, TrendingToolStripMenuItem.Click, VoteToolStripMenuItem.Click, MoviesToolStripMenuItem.Click, TVToolStripMenuItem.Click, NewsToolStripMenuItem.Click, VideosToolStripMenuItem.Click, CommunityToolStripMenuItem.Click, HauptseiteToolStripMenuItem2.Click, ThemenportaleToolStripMenuItem.Click, AlleArtikelToolStripMenuItem.Click, ZufälligeSeiteToolStripMenuItem.Click, ToolStripMenuItem23.Click
        Dim pages As New Dictionary(Of Object, String) From {
            {HauptseiteToolStripMenuItem, "http://www.facebook.com/"},
            {BenachrichtigungenToolStripMenuItem, "http://www.facebook.com/notifications"},
            {MeineFreundeToolStripMenuItem, "http://www.facebook.com/friends"},
            {NachrichtenToolStripMenuItem, "http://www.facebook.com/messages"},
            {GruppenToolStripMenuItem, "http://www.facebook.com/groups"},
            {HauptseiteToolStripMenuItem1, "http://twitter.com/"},
            {VerbindeToolStripMenuItem, "http://twitter.com/i/connect"},
            {EntdeckeToolStripMenuItem, "http://twitter.com/i/discover"},
            {HotToolStripMenuItem, "http://9gag.com/hot"},
            {TrendingToolStripMenuItem, "http://9gag.com/trending"},
            {VoteToolStripMenuItem, "http://9gag.com/vote"},
            {MoviesToolStripMenuItem, "http://www.imdb.com/movies-in-theaters/"},
            {TVToolStripMenuItem, "http://www.imdb.com/tv/"},
            {NewsToolStripMenuItem, "http://www.imdb.com/news/"},
            {VideosToolStripMenuItem, "http://www.imdb.com/features/video/"},
            {CommunityToolStripMenuItem, "http://www.imdb.com/czone/"},
            {HauptseiteToolStripMenuItem2, "http://de.wikipedia.org/wiki/Wikipedia:Hauptseite"},
            {ThemenportaleToolStripMenuItem, "http://de.wikipedia.org/wiki/Portal:Wikipedia_nach_Themen"},
            {AlleArtikelToolStripMenuItem, "http://de.wikipedia.org/wiki/Spezial:Alle_Seiten"},
            {ZufälligeSeiteToolStripMenuItem, "http://de.wikipedia.org/wiki/Spezial:Zuf%C3%A4llige_Seite"},
            {ToolStripMenuItem23, "http://www.youtube.com/"}}
        CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(pages(sender))
    End Sub

    Private Sub SchnellzugriffeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchnellzugriffeToolStripMenuItem.Click, FavoritenToolStripMenuItem1.Click
        Favoriten.Show()
    End Sub

    ''' <summary>
    ''' Keeps the current address in the first empty speed-dial slot; with none free, the
    ''' speed-dial window opens.
    ''' </summary>
    Private Sub ZuFavoritenHinzufügenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZuFavoritenHinzufügenToolStripMenuItem.Click, AddBookmarkToolStripMenuItem.Click
        For slot As Integer = 1 To 9
            If CStr(My.Settings("L" & slot)) = "" Then
                My.Settings("L" & slot) = ToolStripComboBox1.Text
                My.Settings.Save()
                Exit Sub
            End If
        Next
        Favoriten.Show()
    End Sub

    ''' <summary>
    ''' Debug items "1" to "9" open their speed-dial slot; browse_done resolves about:fav1 to 9.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click, ToolStripMenuItem9.Click, ToolStripMenuItem10.Click
        CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("about:fav" & CType(sender, ToolStripMenuItem).Text)
    End Sub

    ''' <summary>
    ''' MainStrip belongs to no control, so its keys come here: F11 switches fullscreen, and the
    ''' hidden Debug menu's keys click their item.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = VollbildmodusToolStripMenuItem.ShortcutKeys Then
            VollbildmodusToolStripMenuItem.Checked = Not VollbildmodusToolStripMenuItem.Checked
        End If
        For Each item As ToolStripMenuItem In DebugToolStripMenuItem.DropDownItems
            If e.KeyData = item.ShortcutKeys Then
                item.PerformClick()
            End If
        Next
    End Sub

    Private Sub IncognitoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncognitoToolStripMenuItem.Click
        Dim window As New Form1()
        window.Incognito = True
        window.Show()
    End Sub

    Private Sub SperrenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SperrenToolStripMenuItem.Click
        passpanel.Visible = True
    End Sub

    ''' <summary>
    ''' A click into the address or search box removes its placeholder text.
    ''' </summary>
    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click, ToolStripComboBox2.Click
        Dim box As ToolStripComboBox = CType(sender, ToolStripComboBox)
        If {"URL eingeben", "Type in the URL here...", "Suchen", "Search..."}.Contains(box.Text) Then
            box.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Opens the notification panel: the list of notices, or "keine Benachrichtigungen" while no
    ''' slot is used. Rollout then rolls it out.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Panel24.Visible = SlotUsed1
        Panel25.Visible = Not SlotUsed1
        ToolStripButton8.Image = My.Resources.nonot
        Panel9.Height = 0
        Panel9.Visible = True
        Panel9.BringToFront()
        Rollout.Start()
    End Sub

    ''' <summary>
    ''' Rolls the notification panel out to its designed height of 406 pixels, then stops.
    ''' </summary>
    Private Sub Rollout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rollout.Tick
        Panel9.Height = Math.Min(Panel9.Height + 40, 406)
        If Panel9.Height = 406 Then
            Rollout.Stop()
        End If
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click, Button16.Click
        Panel9.Visible = False
    End Sub

    ''' <summary>
    ''' A click on a notice acts on its kind: an update notice opens Form29, any other kind has
    ''' nothing to open and closes the panel.
    ''' </summary>
    Private Sub NotiPlace1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiPlace1.Click, NotiPlace2.Click, NotiPlace3.Click
        Dim kind As String = If(sender Is NotiPlace1, SlotKind1, If(sender Is NotiPlace2, SlotKind2, SlotKind3))
        If kind = "update" Then
            Form29.Show()
        Else
            Panel9.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The lock panel shows the password entry in place of its "click to unlock" picture.
    ''' </summary>
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        Label56.Visible = False
        PictureBox28.Visible = False
        Label58.Visible = True
        TextBox4.Visible = True
        PictureBox27.Visible = True
        TextBox4.Focus()
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            PictureBox27_Click(sender, e)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The stored password unlocks and puts the entry back for the next lock; another text leaves
    ''' the browser locked and shows the wrong-password mark.
    ''' </summary>
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        If TextBox4.Text = My.Settings.userpass Then
            passpanel.Visible = False
            TextBox4.Text = ""
            Label58.Visible = False
            TextBox4.Visible = False
            PictureBox27.Visible = False
            Label56.Visible = True
            PictureBox28.Visible = True
        Else
            PictureBox26.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' New text takes away the wrong-password mark.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        PictureBox26.Visible = False
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            PictureBox14_Click(sender, e)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Looks for the search bar's text in the text of the selected tab's page.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Dim found As Boolean = CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).DocumentText.Contains(TextBox3.Text)
        If My.Settings.IsEnglish = True Then
            Label35.Text = ControlChars.Quote & TextBox3.Text & ControlChars.Quote & If(found, " was found on the page.", " was not found on the page.")
        Else
            Label35.Text = ControlChars.Quote & TextBox3.Text & ControlChars.Quote & If(found, " wurde auf der Seite gefunden.", " wurde nicht auf der Seite gefunden.")
        End If
        Label35.Visible = True
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        searchpan.Visible = False
    End Sub

    ''' <summary>
    ''' Counts the egg timer's Label25 down by one, as Form1_Load does.
    ''' </summary>
    Private Sub Panel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel8.Click, Label25.Click, ToolStripMenuItem26.Click
        Label25.Text = Label25.Text - 1
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Label25.Text = Label25.Text + 1
    End Sub

    ''' <summary>
    ''' At 0 the egg timer turns on: Busy and browse_done then time each load in Panel13.
    ''' </summary>
    Private Sub Label25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.TextChanged
        If Label25.Text = "0" Then
            Eggtimer = True
            Panel13.Visible = True
            Panel8.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Ticks every 10 ms while a page loads, so Label47 shows the milliseconds so far.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        counter += 1
        Label47.Text = counter * Timer4.Interval
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Panel7.Visible = False
    End Sub

    ''' <summary>
    ''' Escape stops the selected tab's load, as ToolStripButton4 does while it is busy.
    ''' </summary>
    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If Asc(e.KeyChar) = Keys.Escape AndAlso CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).IsBusy = True Then
            ToolStripButton4_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Reads the kept addresses and searches away from the UI thread, for RunWorkerCompleted.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        e.Result = {My.Settings.VerlaufAgent.Cast(Of String)().ToArray(), My.Settings.suchagent.Cast(Of String)().ToArray()}
    End Sub

    ''' <summary>
    ''' Puts the kept addresses and searches, once each, into the address and search boxes.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Dim kept As String()() = CType(e.Result, String()())
        For Each address As String In kept(0).Distinct()
            If Not ToolStripComboBox1.Items.Contains(address) Then
                ToolStripComboBox1.Items.Add(address)
            End If
        Next
        For Each query As String In kept(1).Distinct()
            If Not ToolStripComboBox2.Items.Contains(query) Then
                ToolStripComboBox2.Items.Add(query)
            End If
        Next
    End Sub

    ''' <summary>
    ''' "Beenden" in the main menu and in the tray menu ends the program, also with keeprun on.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click, BeendenToolStripMenuItem1.Click
        shutter = True
        Me.Close()
    End Sub

    Private Sub ElnevioÖffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElnevioÖffnenToolStripMenuItem.Click
        Me.Show()
    End Sub
End Class
