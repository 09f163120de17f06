Imports System.Net
Imports System.Drawing.Drawing2D


Imports OpenWebKitSharp
Imports WebKit

Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private i As Integer = 0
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
    Private SS1 As String = ""
    Private SS2 As String = ""
    Private SS3 As String = ""
    Private SS4 As String = ""
    Private SS5 As String = ""
    Private SS6 As String = ""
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
    ''' rewritten as ToolStripButton6_Click does.
    ''' </summary>
    Private Sub search()
        Dim q As String = ToolStripComboBox1.Text.Replace(" ", "+").Replace("ä", "ae").Replace("ü", "ue").Replace("ö", "oe").Replace("ß", "ss")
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
    Private Sub DoWork()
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
            SS1 = kind
            ToolStripButton8.Text = "1"
            SlotUsed1 = True
        ElseIf SlotUsed2 = False Then
            NotiPlace2.Image = picture
            SS2 = kind
            ToolStripButton8.Text = "2"
            SlotUsed2 = True
        ElseIf SlotUsed3 = False Then
            NotiPlace3.Image = picture
            SS3 = kind
            ToolStripButton8.Text = "3"
            SlotUsed3 = True
        ElseIf SlotUsed4 = False Then
            NotiPlace4.Image = picture
            SS4 = kind
            ToolStripButton8.Text = "4"
            SlotUsed4 = True
        ElseIf SlotUsed5 = False Then
            NotiPlace5.Image = picture
            SS5 = kind
            ToolStripButton8.Text = "5"
            SlotUsed5 = True
        Else
            NotiPlace6.Image = picture
            SS6 = kind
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
    Private Sub Lokalisation(ByVal sender As Object, ByVal e As WebKit.GeolocationRequestEventArgs)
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
    Private Sub ShowHistoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHistoreToolStripMenuItem.Click, VerlaufToolStripMenuItem.Click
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

    Private Sub SchnellzugriffeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchnellzugriffeToolStripMenuItem.Click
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
    ''' Ctrl+1 to Ctrl+9 open speed-dial slot 1 to 9.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode >= Keys.D1 AndAlso e.KeyCode <= Keys.D9 Then
            CType(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("about:fav" & (e.KeyCode - Keys.D0))
        End If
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

End Class
