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

End Class
