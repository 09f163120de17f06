' A settings window for the elnevio browser: it reads and writes My.Settings values and forwards
' some actions to Form1's handlers. A table in Switches maps each on/off control to a boolean
' setting name. Switch_Click flips the setting for the clicked control, then ShowSwitches redraws
' every switch from the settings. On load the form translates its labels when English is chosen,
' fills its fields from the settings, and loads the history list on a BackgroundWorker. Changes
' live in memory until FormClosing saves them all.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Settings
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach their handlers to these controls.
    ''' </summary>
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PanSet As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PanHistory As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PanAbout As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents NotAvailable As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Update As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents NoUpdate As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LoadingHistory As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents VerlaufLoader As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button6 As System.Windows.Forms.Button

    Dim WC As New Net.WebClient

    ''' <summary>
    ''' InitializeComponent must run before any handler touches the controls, because it creates
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' The switches: a picture box beside its label shows greenswitch or redswitch for its
    ''' setting; Button17, Button24 and Button27 show theirs as "An" or "Aus".
    ''' </summary>
    Private Function Switches() As Dictionary(Of Control, String)
        ' A new dictionary is built on each call and its keys are matched by control reference, so
        ' a control missing from this table makes Switch_Click throw KeyNotFoundException.
        Return New Dictionary(Of Control, String) From {
            {PictureBox19, "AudioChecker"}, {PictureBox15, "smartbox"}, {PictureBox23, "UseSmartBrowse"},
            {PictureBox30, "popupblocker"}, {PictureBox35, "location"}, {PictureBox37, "cookie"},
            {PictureBox38, "actuallyjava"}, {PictureBox39, "useplugin"},
            {Button17, "SmartSaveTrue"}, {Button24, "usecache"}, {Button27, "loadimages"}}
    End Function

    Private Sub ShowSwitches()
        For Each switch As KeyValuePair(Of Control, String) In Switches()
            ' The settings indexer returns Object, and CBool turns that into the switch state.
            Dim isOn As Boolean = CBool(My.Settings(switch.Value))
            ' Picture boxes show their state as an image, while the three buttons show it as a
            ' word.
            If TypeOf switch.Key Is PictureBox Then
                CType(switch.Key, PictureBox).Image = If(isOn, My.Resources.greenswitch, My.Resources.redswitch)
            ElseIf My.Settings.IsEnglish = True Then
                switch.Key.Text = If(isOn, "On", "Off")
            Else
                switch.Key.Text = If(isOn, "An", "Aus")
            End If
        Next
    End Sub

    Private Sub Switch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox15.Click, PictureBox19.Click, PictureBox23.Click, PictureBox30.Click, PictureBox35.Click, PictureBox37.Click, PictureBox38.Click, PictureBox39.Click, Label49.Click, Button17.Click, Button24.Click, Button27.Click
        ' Clicks on Label49 are redirected to PictureBox23, so clicking the label toggles
        ' "UseSmartBrowse" just as clicking the picture does. For example, PictureBox19 resolves
        ' to "AudioChecker".
        Dim setting As String = Switches()(If(sender Is Label49, PictureBox23, CType(sender, Control)))
        ' If "AudioChecker" was True it becomes False. The change stays in memory until
        ' Settings_FormClosing saves it.
        My.Settings(setting) = Not CBool(My.Settings(setting))
        ' Every switch is redrawn rather than only the clicked one, which is simpler and gives the
        ' same picture.
        ShowSwitches()
    End Sub

    ''' <summary>
    ''' One page at a time: the page that Form1 or the header shows hides the others.
    ''' </summary>
    Private Sub Page_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PanSet.VisibleChanged, PanAbout.VisibleChanged, PanHistory.VisibleChanged
        ' Hiding the other pages raises VisibleChanged on them too, but those events arrive with
        ' Visible False and do nothing, so the handler does not recurse endlessly.
        If CType(sender, Panel).Visible = True Then
            For Each page As Panel In {PanSet, PanAbout, PanHistory}
                If page IsNot sender Then
                    page.Visible = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The header and the history button open a page, as Form1's items do.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label1.Click, PictureBox2.Click, Button28.Click
        If sender Is Label1 Then
            ' Form1's menu handlers are called directly with this form's sender, so Form1 decides
            ' which page is shown, and Page_VisibleChanged then hides the rest.
            Form1.MehrToolStripMenuItem_Click(sender, e)
        ElseIf sender Is PictureBox2 Then
            Form1.ÜberToolStripMenuItem_Click(sender, e)
        Else
            Form1.ShowHistoreToolStripMenuItem_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The homepage becomes the page open in Form1 (Button18) or the speed dial (Button19).
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button18.Click, Button19.Click
        ' Button18 copies the text of Form1's ToolStripComboBox1. Any other sender stores
        ' "about:blank".
        My.Settings.homepage = If(sender Is Button18, Form1.ToolStripComboBox1.Text, "about:blank")
        Label45.Text = My.Settings.homepage
    End Sub

    Private Sub Button20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button20.Click
        Dim name As String = InputBox(If(My.Settings.IsEnglish, "Your name:", "Ihr Name:"), "elnevio", My.Settings.username)
        ' InputBox returns an empty string when the user cancels, so a cancel or a blank entry
        ' leaves the stored name unchanged.
        If name <> "" Then
            My.Settings.username = name
            Label38.Text = name
        End If
    End Sub

    ''' <summary>
    ''' A password locks elnevio at its next start and with Sperren; Button22 removes it.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button21.Click
        Dim password As String = InputBox(If(My.Settings.IsEnglish, "New password:", "Neues Passwort:"), "elnevio")
        ' A blank entry or a cancel leaves any existing password and the lock state unchanged.
        If password <> "" Then
            My.Settings.userpass = password
            My.Settings.haspass = True
            ' Form1's lock menu item is enabled only while a password exists, and Button22
            ' disables it again.
            Form1.SperrenToolStripMenuItem.Enabled = True
        End If
    End Sub

    Private Sub Button22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button22.Click
        ' haspass and userpass are cleared together, keeping the flag consistent with the stored
        ' password.
        My.Settings.userpass = ""
        My.Settings.haspass = False
        Form1.SperrenToolStripMenuItem.Enabled = False
    End Sub

    Private Sub Button23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button23.Click
        ' The history is cleared by Form1's own handler; only this form's displayed copy is
        ' emptied here.
        Form1.Button12_Click(sender, e)
        ListBox1.Items.Clear()
    End Sub

    Private Sub Button25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button25.Click
        ' SelectedIndex is -1 when nothing is selected, and then the stored engine is kept.
        If ComboBox1.SelectedIndex >= 0 Then
            My.Settings.searchengine = ComboBox1.Text
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button26.Click
        ' Index 1 means English and any other index means German, the reverse of the mapping in
        ' Settings_Load. This form's labels are translated only in Settings_Load.
        My.Settings.IsEnglish = (ComboBox2.SelectedIndex = 1)
    End Sub

    ''' <summary>
    ''' The user picture "1" to "5": green, blue, pink, orange, grey, as Form1_Load shows it.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button29.Click
        If ComboBox3.SelectedIndex >= 0 Then
            ' The stored value is one-based text, so the third item (index 2) is stored as "3".
            My.Settings.userpicture = CStr(ComboBox3.SelectedIndex + 1)
            ' This array is in the same order as the ComboBox3 items, so index 2 shows the pink
            ' picture.
            PictureBox40.Image = {My.Resources.green, My.Resources.blue, My.Resources.pink, My.Resources.orange, My.Resources.grey}(ComboBox3.SelectedIndex)
        End If
    End Sub

    Private Sub Settings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If My.Settings.IsEnglish = True Then
            Label1.Text = "Settings"
            Label76.Text = "User picture:"
            ' The items are replaced with English names in the same order, so the indexes used by
            ' Button29 and Settings_Load still match.
            ComboBox3.Items.Clear()
            ComboBox3.Items.AddRange({"Green", "Blue", "Pink", "Orange", "Grey"})
            Label41.Text = "Sounds"
            Label50.Text = "Search engine:"
            Label52.Text = "Language:"
            Label37.Text = "Search from the address bar"
            Label30.Text = "Homepage:"
            Button18.Text = "Current page"
            Button19.Text = "Speed dial"
            Label36.Text = "User name:"
            Button20.Text = "Change"
            Label49.Text = "Block dangerous sites"
            Label59.Text = "Block pop-ups"
            Label29.Text = "Share my location"
            Label70.Text = "Allow cookies"
            Label72.Text = "Allow JavaScript"
            Label74.Text = "Allow plugins"
            Label63.Text = "Use the cache:"
            Label64.Text = "Load pictures:"
            Label65.Text = "Last page at start:"
            Label32.Text = "Password:"
            Button21.Text = "Set"
            Button22.Text = "Remove"
            Label33.Text = "History:"
            Button23.Text = "Clear"
            Button28.Text = "Show"
            Label8.Text = "History"
            Label14.Text = "Loading..."
            ' The three Apply buttons share one caption, so they are set in a loop.
            For Each apply As Button In {Button25, Button26, Button29}
                apply.Text = "Apply"
            Next
        End If
        ' The switches are drawn after the translation so the buttons get words in the chosen
        ' language.
        ShowSwitches()
        ' Selection is by item text, so the stored engine must match an item's text exactly to be
        ' shown.
        ComboBox1.SelectedItem = My.Settings.searchengine
        ComboBox2.SelectedIndex = If(My.Settings.IsEnglish, 1, 0)
        ' Array.IndexOf returns -1 for a value outside "1" to "5", which leaves no item selected.
        ' A stored "3" selects index 2, Pink.
        ComboBox3.SelectedIndex = Array.IndexOf({"1", "2", "3", "4", "5"}, My.Settings.userpicture)
        Label45.Text = My.Settings.homepage
        Label38.Text = My.Settings.username
        ' The version comes from the assembly information, not from a setting.
        Label10.Text = "Version " & My.Application.Info.Version.ToString()
        ' The loading panel stays visible until RunWorkerCompleted hides it.
        LoadingHistory.Visible = True
        ' The history is copied on a worker thread so a long list does not block the form while it
        ' opens.
        VerlaufLoader.RunWorkerAsync()
    End Sub

    Private Sub VerlaufLoader_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles VerlaufLoader.DoWork
        ' Cast(Of Object) accepts a non-generic collection, and ToArray takes a snapshot, so the
        ' UI thread receives a plain array that the worker no longer touches.
        e.Result = My.Settings.VerlaufAgent.Cast(Of Object)().ToArray()
    End Sub

    Private Sub VerlaufLoader_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles VerlaufLoader.RunWorkerCompleted
        ' When the worker is started from the UI thread, RunWorkerCompleted runs on that thread,
        ' so ListBox1 can be filled here directly. AddRange adds all items in one call.
        ListBox1.Items.AddRange(CType(e.Result, Object()))
        LoadingHistory.Visible = False
    End Sub

    Private Sub Settings_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' This one Save persists every change made in this window, including the switches,
        ' homepage, name, password, engine, language and picture.
        My.Settings.Save()
    End Sub

End Class
