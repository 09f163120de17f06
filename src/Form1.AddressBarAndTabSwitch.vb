Imports System.Windows.Interop
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports System.Net
Imports System.Media
Imports System.IO.Directory
Imports System.Net.Mail

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Made visible by the "about:dolan" command; no code in this class sets it back to hidden.
    ''' </summary>
    Friend WithEvents RaeportBogsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' NotiPlace1 to NotiPlace6 hold the notification images. NotiPlace6 is the overflow place: no
    ''' branch sets a sixth used-flag, so every notice that arrives after the first five slots are
    ''' taken refills it.
    ''' </summary>
    Friend WithEvents NotiPlace6 As System.Windows.Forms.PictureBox
    Friend WithEvents NotiPlace5 As System.Windows.Forms.PictureBox
    Friend WithEvents NotiPlace4 As System.Windows.Forms.PictureBox


    ''' <summary>
    ''' Acts only on Enter. Exact "about:" commands are checked before the smartbox rules, so typing
    ''' one never searches or navigates. Every branch ends by setting e.Handled.
    ''' </summary>
    Private Sub ToolStripComboBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ToolStripComboBox1.KeyDown
        ' Any key other than Enter falls into the empty Else and leaves e.Handled False, so the
        ' combo box processes that key normally.
        If e.KeyCode = Keys.Enter Then
            ' The comparisons are exact and case-sensitive. So "About:time" matches no command
            ' and, with smartbox on, is searched because it holds no space and no dot.
            If ToolStripComboBox1.Text = "about:brivirio" Then
                ToolStripComboBox1.Text = "© 2012 brivirio. Viel Spaß!;-)"
            ElseIf ToolStripComboBox1.Text = "about:dolan" Then
                ToolStripComboBox1.Text = ""
                RaeportBogsToolStripMenuItem.Visible = True
            ElseIf ToolStripComboBox1.Text = "about:rickroll" Then
                ' Each DirectCast takes Controls(0) of the selected tab as its WebKitBrowser. If
                ' that control is of another type, DirectCast throws InvalidCastException, which
                ' nothing in this handler catches.
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("http://dafk.net/what/")
            ElseIf ToolStripComboBox1.Text = "about:time" Then
                ToolStripComboBox1.Text = "Wir haben doch Zeit..."
            ElseIf ToolStripComboBox1.Text = "about:9000" Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("http://youtube.com/watch?v=SiMHTK15Pik")
            ElseIf ToolStripComboBox1.Text = "about:nyan" Then
                ' Show opens the form modelessly and returns at once, so the key handler finishes
                ' while the form stays open.
                Form23.Show()
            ElseIf ToolStripComboBox1.Text = "about:token" Then
                ' Copies the stored Token setting into the address bar, where it stays in plain
                ' view until the text is replaced.
                ToolStripComboBox1.Text = My.Settings.Token
            ElseIf ToolStripComboBox1.Text = "about:dev" Then
                DevTools.Show()
            ElseIf ToolStripComboBox1.Text = "about:faces" Then
                LeLennyFace()
            ElseIf ToolStripComboBox1.Text = "about:doge" Then
                doge.Show()
            ElseIf ToolStripComboBox1.Text = "about:notifications" Then
                ' Notification slots fill in order, 1 through 5. Each branch needs every lower
                ' slot used and every higher slot free. The flags are only ever set, so each
                ' command fills the next slot.
                If SlotUsed1 = False Then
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
                ' The sound is outside the slot chain, so it plays even when no slot branch
                ' matched.
                If My.Settings.AudioChecker = True Then
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
                End If
            ElseIf ToolStripComboBox1.Text = "about:myip" Then
                ' A failed download or read shows its message. The temporary file sits in the
                ' application folder and is deleted right after reading.
                Try
                    ' DownloadFile without an overwrite argument throws if ip.tmp already exists.
                    ' The delete right after reading is what lets the next "about:myip" download
                    ' again.
                    My.Computer.Network.DownloadFile("http://checkip.dyndns.org/", My.Application.Info.DirectoryPath & "\ip.tmp")
                    Dim myip As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\ip.tmp")
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\ip.tmp")
                    myip = Microsoft.VisualBasic.Right(myip, myip.Length - myip.IndexOf(": ") - 2)
                    myip = Microsoft.VisualBasic.Left(myip, myip.IndexOf("</body>"))
                    ToolStripComboBox1.Text = myip
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                End Try
            ElseIf ToolStripComboBox1.Text = "about:brivirio" Then
                ToolStripComboBox1.Text = "© 2012 brivirio. Viel Spaß!;-)"
            ElseIf ToolStripComboBox1.Text = "about:dolan" Then
                ToolStripComboBox1.Text = ""
                RaeportBogsToolStripMenuItem.Visible = True
            ElseIf ToolStripComboBox1.Text = "about:rickroll" Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("http://dafk.net/what/")
            ElseIf ToolStripComboBox1.Text = "about:time" Then
                ToolStripComboBox1.Text = "Wir haben doch Zeit..."
            ElseIf ToolStripComboBox1.Text = "about:9000" Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate("http://youtube.com/watch?v=SiMHTK15Pik")
            ElseIf ToolStripComboBox1.Text = "about:nyan" Then
                Form23.Show()
            ElseIf ToolStripComboBox1.Text = "about:token" Then
                ToolStripComboBox1.Text = My.Settings.Token
            ElseIf ToolStripComboBox1.Text = "about:dev" Then
                DevTools.Show()
            ElseIf ToolStripComboBox1.Text = "about:myip" Then
                My.Computer.Network.DownloadFile("http://checkip.dyndns.org/", My.Application.Info.DirectoryPath & "\ip.tmp")
                Dim myip As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\ip.tmp")
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\ip.tmp")
                myip = Microsoft.VisualBasic.Right(myip, myip.Length - myip.IndexOf(": ") - 2)
                myip = Microsoft.VisualBasic.Left(myip, myip.IndexOf("</body>"))
                ToolStripComboBox1.Text = myip
            ElseIf My.Settings.smartbox = True Then
                ' A space means a search. "red apples" goes to search(), "localhost" also goes to
                ' search() because it has no dot, and "foo.bar" goes to Navigate exactly as typed.
                ' In this mode only the two search branches add to suchagent; direct navigations
                ' are not recorded.
                If ToolStripComboBox1.Text.Contains(" ") Then
                    If Incognito = True Then
                    Else
                        ' In incognito the empty Then branch skips the Add. Otherwise the text is
                        ' stored in suchagent before search() runs.
                        My.Settings.suchagent.Add(ToolStripComboBox1.Text)
                    End If
                    search()
                ElseIf ToolStripComboBox1.Text.Contains(".") = False Then
                    If Incognito = True Then
                    Else
                        My.Settings.suchagent.Add(ToolStripComboBox1.Text)
                    End If
                    search()
                Else
                    DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(ToolStripComboBox1.Text)
                End If
            ElseIf My.Settings.smartbox = False Then
                ' Without smartbox, every entry, spaces included, is navigated as typed. The Add
                ' comes after Navigate, so an entry is recorded only if Navigate returns without
                ' throwing.
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(ToolStripComboBox1.Text)
                If Incognito = False Then
                    My.Settings.suchagent.Add(ToolStripComboBox1.Text)
                End If
            End If
            e.Handled = True
        Else

        End If
    End Sub


    ''' <summary>
    ''' Shown is raised only the first time the form is displayed, so this check and its message
    ''' happen once per start.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' IsAvailable only reports a usable network connection, so the message says the internet
        ' may be missing.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("Es besteht eventuell keine Internetverbindung.", MsgBoxStyle.Exclamation, "Hinweis")
        End If

    End Sub

    ''' <summary>
    ''' One handler serves three menu items. The homepage setting is passed to Navigate exactly as
    ''' stored.
    ''' </summary>
    Private Sub StartseiteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StartseiteToolStripMenuItem.Click, StartsekToolStripMenuItem.Click, HomepageToolStripMenuItem.Click
        DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(My.Settings.homepage)
    End Sub

    Public Function ÜberprüfeURL(ByVal URL As String) As String
        Dim Inhalttemp As String
        Inhalttemp = URL
        If Not Inhalttemp.StartsWith("http://", StringComparison.OrdinalIgnoreCase) And Not Inhalttemp.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            Inhalttemp = "Http://" & URL
        End If
        Return Inhalttemp
    End Function

    Private Sub MediaplayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub BlackPearlToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub ElegantToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub ExactToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub ZolderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub KeinToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub NotizenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub


    Private Sub DruckenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).ShowPrintPreviewDialog()
    End Sub

    Private Sub SprachausgabeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        ' SAPI is created late-bound through CreateObject, so the calls are resolved at run time.
        ' Speak uses its default flags here.
        Dim oVoice
        oVoice = CreateObject("sapi.spvoice")
        ' This reads DocumentText, while Button3 reads Text.
        oVoice.Speak(DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).DocumentText)
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        Dim oVoice
        oVoice = CreateObject("sapi.spvoice")
        ' With default flags, SAPI's Speak is synchronous, so the form stops responding until the
        ' whole text has been spoken.
        oVoice.Speak(DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Text)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub IPCToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub SeiteSpeichernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub ÖffnenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click, OpenToolStripMenuItem.Click
        ' Navigates only when the dialog returns OK; cancelling leaves the tab alone.
        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            ' The full local path from the dialog is passed to Navigate unchanged.
            DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub QuellcodeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub KalenderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub TaschenrechnerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Friend Sub ÜberToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÜberToolStripMenuItem.Click
        ' The About page reuses the Settings form. It shows PanAbout, moves PictureBox1, and sets
        ' the caption from IsEnglish.
        Settings.Show()

        If My.Settings.IsEnglish = True Then
            Settings.Text = "About"
        Else
            Settings.Text = "Über"
        End If
        Settings.PanAbout.Visible = True
        Settings.PictureBox1.Location = New Point(324, 0)
    End Sub

    Private Sub BildschirmfotoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Paint_BucketMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub EMailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EMailToolStripMenuItem.Click, ToolStripMenuItem17.Click
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
    End Sub

    ''' <summary>
    ''' The whole update runs in one Try with an empty Catch, so the first failure silently skips
    ''' every later step. A failed favicon request has its own Try and skips only the icon.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            Dim title As String
            ' An empty DocumentTitle has length 0, so it takes the first branch and the tab text
            ' becomes empty.
            title = DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).DocumentTitle
            ' A title of exactly 20 characters is shown whole. Longer titles are cut to 30
            ' characters and get "...", as browse_done does. If the title is shorter than 30,
            ' Substring throws and the full title is used instead.
            If title.Length <= 20 Then
                TabControl1.SelectedTab.Text = title
            ElseIf title.Length >= 20 Then
                Try
                    TabControl1.SelectedTab.Text = title.Substring(0, 30)
                    TabControl1.SelectedTab.Text = TabControl1.SelectedTab.Text & "..."
                Catch ex As Exception
                    TabControl1.SelectedTab.Text = title
                End Try
            End If

            Dim incognitoSuffix As String
            If Incognito = True Then
                incognitoSuffix = " (Incognito)"
            Else
                incognitoSuffix = ""
            End If

            ' The window caption uses the full title, even when the tab text was shortened.
            Me.Text = title & " - elnevio" & incognitoSuffix

            ' If Url is Nothing, ToString throws and the outer Catch skips the favicon and the
            ' back and forward buttons, which then keep the previous tab's state.
            ToolStripComboBox1.Text = DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Url.ToString()

            Dim pageAddress As Uri = DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Url

            ' Hosts written as IP addresses fail this test, so no icon is requested and
            ' ToolStripButton7 keeps its previous image.
            If pageAddress.HostNameType = UriHostNameType.Dns Then
                Try
                    ' The icon is always requested over http on the default port, whatever scheme
                    ' or port the page itself uses.
                    Dim favURL As String = "http://" & pageAddress.Host & "/favicon.ico"
                    Dim request As WebRequest = WebRequest.Create(favURL)
                    ' The response is closed at End Using, so the picture is copied out of its stream.
                    Using response As HttpWebResponse = request.GetResponse()
                        ToolStripButton7.Image = New Bitmap(Image.FromStream(response.GetResponseStream()))
                    End Using
                Catch ex As Exception
                End Try
            End If

            ' CanGoBack and CanGoForward are read per tab, so the buttons follow the selected
            ' browser.
            If DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).CanGoBack Then
                ToolStripButton1.Enabled = True
            ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).CanGoBack = False Then
                ToolStripButton1.Enabled = False
            End If

            If DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).CanGoForward Then
                ToolStripButton2.Enabled = True
            ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).CanGoForward = False Then
                ToolStripButton2.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        DirectCast(TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).ShowPageSetupDialog()
    End Sub
End Class
