Imports System.IO
Imports System.Net
Imports System.Threading
Imports WebKit

''' <summary>
''' Starts elnevio as its own start does, with the stand-in server behind the proxy setting, and
''' lets the message loop run until what a test waits for has happened.
''' </summary>
Public MustInherit Class Browser
    Implements IDisposable

    Protected Shared ReadOnly Pages As String = Path.Combine(Path.GetTempPath(), "elnevio-pages")
    Protected Shared ReadOnly Port As Integer = StartServer()
    Protected Shared ReadOnly Property Site As String = "http://127.0.0.1:" & Port & "/"

    Private Shared Function StartServer() As Integer
        Directory.CreateDirectory(Pages)
        File.WriteAllText(Path.Combine(Pages, "updatestring.txt"), "0.0.1")
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim free As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim serving As New Thread(Sub() Server.Server.Main({free.ToString(), Pages})) With {.IsBackground = True}
        serving.Start()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & free & "/", True)
        Return free
    End Function

    Friend Shared ReadOnly Property Settings As elnevio.My.MySettings
        Get
            Return elnevio.My.MySettings.Default
        End Get
    End Property

    Friend Shared ReadOnly Property Forms As elnevio.My.MyProject.MyForms
        Get
            Return elnevio.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>What the modal windows said that were closed, as a user would close them.</summary>
    Protected ReadOnly Dialogs As New List(Of String)
    ''' <summary>What the user types into an input box before OK; Nothing cancels it.</summary>
    Protected Answer As String
    ''' <summary>True presses a dialog's default button, as Enter does, rather than closing it.</summary>
    Protected Accept As Boolean
    Private WithEvents closer As New Windows.Forms.Timer With {.Interval = 20, .Enabled = True}

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each modal As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Dim message = modal.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dialogs.Add(If(message Is Nothing, modal.Text, CStr(message.GetValue(modal))))
            Dim input As TextBox = modal.Controls.OfType(Of TextBox)().FirstOrDefault()
            If input IsNot Nothing AndAlso Answer IsNot Nothing Then
                input.Text = Answer
                modal.DialogResult = DialogResult.OK
            ElseIf Accept AndAlso modal.AcceptButton IsNot Nothing Then
                modal.AcceptButton.PerformClick()
            Else
                modal.Close()
            End If
        Next
    End Sub

    Public Sub New()
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        ' Mono's Reset reads back what the last run saved, so each setting gets its default here.
        For Each setting As System.Configuration.SettingsProperty In Settings.Properties
            Settings(setting.Name) = New System.Configuration.SettingsPropertyValue(setting).PropertyValue
        Next
        Settings.StartUpChecker = False
        Settings.SmartSaveTrue = False
        Settings.AudioChecker = False
        Settings.X = 1000
        Settings.Y = 700
        CommandLine()
    End Sub

    ''' <summary>The arguments the program is started with.</summary>
    Protected Shared Sub CommandLine(ParamArray args As String())
        GetType(Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(elnevio.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)(args))
    End Sub

    ''' <summary>Shows Form1 as the program's start does and waits until its first tab has loaded.</summary>
    Protected Function Start() As elnevio.Form1
        Dim main As elnevio.Form1 = Forms.Form1
        main.Show()
        WaitFor(Function() Not Tab(main).IsBusy AndAlso Tab(main).Url IsNot Nothing)
        Return main
    End Function

    Protected Shared Function Tab(main As elnevio.Form1) As WebKitBrowser
        Return CType(main.TabControl1.SelectedTab.Controls(0), WebKitBrowser)
    End Function

    Protected Shared Function Page(name As String, title As String) As String
        File.WriteAllText(Path.Combine(Pages, name), "<html><head><title>" & title & "</title></head><body>" & title & "</body></html>")
        Return Path.Combine(Pages, name)
    End Function

    ''' <summary>Types the text into the address box and presses Enter.</summary>
    Protected Shared Sub Enter(main As elnevio.Form1, text As String)
        main.ToolStripComboBox1.Text = text
        Press(main.ToolStripComboBox1.ComboBox, Keys.Enter)
    End Sub

    ''' <summary>Navigates the selected tab and waits until the page with that title is shown.</summary>
    Protected Shared Sub Visit(main As elnevio.Form1, address As String, title As String)
        Tab(main).Navigate(address)
        WaitFor(Function() main.TabControl1.SelectedTab.Text = title AndAlso Not Tab(main).IsBusy)
    End Sub

    ''' <summary>Presses a key on the control, as the keyboard does.</summary>
    Protected Shared Sub Press(target As Control, key As Char)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {New KeyPressEventArgs(key)})
    End Sub

    ''' <summary>Presses the keys down on the control, as the keyboard does.</summary>
    Protected Shared Sub Press(target As Control, keys As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {New KeyEventArgs(keys)})
    End Sub

    ''' <summary>Raises the browser's event as a real engine would, which the stand-in does not.</summary>
    Protected Shared Sub Raise(browser As WebKitBrowser, name As String, args As EventArgs)
        CType(GetType(WebKitBrowser).GetField(name & "Event", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(browser), [Delegate]).DynamicInvoke(browser, args)
    End Sub

    ''' <summary>Clicks the control, as the mouse does.</summary>
    Protected Shared Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Protected Shared Sub WaitFor(done As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(10)
        Do Until done()
            Assert.True(Date.Now < until, "timed out")
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Lets the message loop run for a while, for what must not happen.</summary>
    Protected Shared Sub Settle()
        Dim until As Date = Date.Now.AddMilliseconds(300)
        Do While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Class
