' Stand-in for the OpenWebKitSharp browser engine (a renderer that no registry serves): it loads
' files, http:// and about: addresses as text, keeps a back/forward history and draws the page's
' text; a reply that is not text is handed to DownloadBegin as a download. Pop-ups, new-window
' requests, plugins, dangerous sites, location requests and script dialogs need a real engine:
' their events are declared and raised by nothing.
Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

Namespace OpenWebKitSharp
    Public Class WebKitPreferences
        Public Property AllowPlugins As Boolean
        Public Property UseCache As Boolean
        Public Property LoadImages As Boolean
    End Class
End Namespace

Namespace WebKit
    Public Class WebKitBrowser
        Inherits Control

        Private WithEvents loader As New Timer With {.Interval = 1}
        Private pending As Uri
        Private history As New List(Of Uri)
        Private place As Integer = -1
        Private page As String = ""

        Public Property Url As Uri
        Public Property IsBusy As Boolean
        Public Property AllowDownloads As Boolean
        Public Property AllowCookies As Boolean
        Public Property UseJavaScript As Boolean
        Public Property PrivateBrowsing As Boolean
        Public Property UserAgent As String
        Public Property ApplicationName As String
        Public Property Username As String
        Public Property Password As String
        Public Property BorderStyle As BorderStyle
        Public ReadOnly Property Preferences As New OpenWebKitSharp.WebKitPreferences

        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler
        Public Event Navigating As EventHandler(Of WebKitBrowserNavigatingEventArgs)
        Public Event ProgressChanged As EventHandler(Of ProgressChangesEventArgs)
        Public Event [Error] As EventHandler(Of WebKitBrowserErrorEventArgs)
        Public Event DownloadBegin As EventHandler(Of FileDownloadBeginEventArgs)
        Public Event CanGoBackChanged As EventHandler(Of CanGoBackChangedEventArgs)
        Public Event CanGoForwardChanged As EventHandler(Of CanGoForwardChangedEventArgs)
        Public Event NewWindowRequest As EventHandler(Of NewWindowRequestEventArgs)
        Public Event NewWindowCreated As EventHandler(Of NewWindowCreatedEventArgs)
        Public Event PopupCreated As EventHandler(Of NewWindowCreatedEventArgs)
        Public Event DangerousSiteDetected As EventHandler
        Public Event PluginFailed As EventHandler(Of PluginFailedErrorEventArgs)
        Public Event GeolocationPositionRequest As EventHandler(Of GeolocationRequestEventArgs)
        Public Event ShowJavaScriptAlertPanel As EventHandler(Of ShowJavaScriptAlertPanelEventArgs)
        Public Event ShowJavaScriptPromptPanel As EventHandler(Of ShowJavaScriptPromptPanelEventArgs)
        Public Event ShowJavaScriptConfirmPanel As EventHandler(Of ShowJavaScriptConfirmPanelEventArgs)

        ''' <summary>Shows the text at once; the browser then stands on about:blank.</summary>
        Public Property DocumentText As String
            Get
                Return page
            End Get
            Set(value As String)
                loader.Stop()
                IsBusy = False
                page = value
                Url = New Uri("about:blank")
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property DocumentTitle As String
            Get
                Return Regex.Match(page, "<title>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value.Trim()
            End Get
        End Property

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return place > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return place < history.Count - 1
            End Get
        End Property

        ''' <summary>
        ''' A path of an existing file loads that file, other text without a scheme is an http
        ''' address, and no text at all is about:blank.
        ''' </summary>
        Public Sub Navigate(address As String)
            Dim target As Uri = Nothing
            If address = "" Then address = "about:blank"
            If File.Exists(address) Then
                target = New Uri(Path.GetFullPath(address))
            ElseIf Not Uri.TryCreate(address, UriKind.Absolute, target) Then
                target = New Uri("http://" & address)
            End If
            ' A load that has not finished yet leaves no entry behind.
            If loader.Enabled Then place -= 1
            history.RemoveRange(place + 1, history.Count - place - 1)
            history.Add(target)
            Go(history.Count - 1)
        End Sub

        Public Sub GoBack()
            If CanGoBack Then Go(place - 1)
        End Sub

        Public Sub GoForward()
            If CanGoForward Then Go(place + 1)
        End Sub

        Public Sub Reload()
            If place >= 0 Then Go(place)
        End Sub

        Public Sub [Stop]()
            loader.Stop()
            IsBusy = False
        End Sub

        Private Sub Go(index As Integer)
            Dim back As Boolean = CanGoBack, forward As Boolean = CanGoForward
            place = index
            pending = history(index)
            IsBusy = True
            loader.Start()
            RaiseEvent Navigating(Me, New WebKitBrowserNavigatingEventArgs(pending))
            If back <> CanGoBack Then RaiseEvent CanGoBackChanged(Me, New CanGoBackChangedEventArgs())
            If forward <> CanGoForward Then RaiseEvent CanGoForwardChanged(Me, New CanGoForwardChangedEventArgs())
        End Sub

        ' The load runs from the message loop, as a real engine's does, after Navigate has returned.
        Private Sub loader_Tick(sender As Object, e As EventArgs) Handles loader.Tick
            loader.Stop()
            RaiseEvent ProgressChanged(Me, New ProgressChangesEventArgs(0.1))
            Dim body As String = ""
            Try
                If pending.IsFile Then
                    body = File.ReadAllText(pending.LocalPath)
                ElseIf pending.Scheme <> "about" Then
                    Using client As New WebClient()
                        client.Headers.Add("User-Agent", UserAgent)
                        ' DownloadData throws on an HTTP error status such as 404, so such a reply
                        ' ends in the Error event with the exception's message. WebKit instead
                        ' loads and shows the body the server sends with that status.
                        Dim data As Byte() = client.DownloadData(pending)
                        Dim kind As String = client.ResponseHeaders("Content-Type")
                        If kind IsNot Nothing AndAlso Not kind.StartsWith("text/") Then
                            IsBusy = False
                            If AllowDownloads Then RaiseEvent DownloadBegin(Me, New FileDownloadBeginEventArgs(data))
                            Return
                        End If
                        ' The body is decoded as UTF-8 whatever charset the Content-Type names,
                        ' whereas WebKit decodes by the declared charset.
                        body = System.Text.Encoding.UTF8.GetString(data)
                    End Using
                End If
            Catch ex As Exception
                IsBusy = False
                RaiseEvent [Error](Me, New WebKitBrowserErrorEventArgs(ex.Message))
                Return
            End Try
            page = body
            Url = pending
            IsBusy = False
            Invalidate()
            RaiseEvent ProgressChanged(Me, New ProgressChangesEventArgs(1))
            RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(Url))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then loader.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The page is drawn as raw text with its markup included, whereas WebKit lays out and
            ' renders the HTML.
            TextRenderer.DrawText(e.Graphics, page, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub

        Private Function PrintedPage() As Printing.PrintDocument
            Dim document As New Printing.PrintDocument()
            AddHandler document.PrintPage, Sub(s, e) e.Graphics.DrawString(page, Font, Brushes.Black, e.MarginBounds)
            Return document
        End Function

        Public Sub ShowPageSetupDialog()
            Using dialog As New PageSetupDialog With {.Document = PrintedPage()}
                dialog.ShowDialog(Me)
            End Using
        End Sub

        Public Sub ShowPrintPreviewDialog()
            Using dialog As New PrintPreviewDialog With {.Document = PrintedPage()}
                dialog.ShowDialog(Me)
            End Using
        End Sub

        Public Sub ShowSaveAsDialog()
            Using dialog As New SaveFileDialog With {.Filter = "HTML|*.html"}
                If dialog.ShowDialog(Me) = DialogResult.OK Then File.WriteAllText(dialog.FileName, page)
            End Using
        End Sub
    End Class

    Public Class WebKitBrowserNavigatingEventArgs
        Inherits EventArgs
        Public ReadOnly Property Url As Uri
        Public Sub New(url As Uri)
            Me.Url = url
        End Sub
    End Class

    Public Class ProgressChangesEventArgs
        Inherits EventArgs
        ''' <summary>From 0 to 1, where 1 is a finished load.</summary>
        Public ReadOnly Property EstimatedProgress As Double
        Public Sub New(progress As Double)
            EstimatedProgress = progress
        End Sub
    End Class

    Public Class WebKitBrowserErrorEventArgs
        Inherits EventArgs
        Public ReadOnly Property Description As String
        Public Sub New(description As String)
            Me.Description = description
        End Sub
    End Class

    Public Class FileDownloadBeginEventArgs
        Inherits EventArgs
        ''' <summary>The file's content as it was downloaded.</summary>
        Public ReadOnly Property Download As Byte()
        Public Sub New(download As Byte())
            Me.Download = download
        End Sub
    End Class

    Public Class CanGoBackChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class CanGoForwardChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class NewWindowRequestEventArgs
        Inherits EventArgs
        Public Property Url As String
    End Class

    Public Class NewWindowCreatedEventArgs
        Inherits EventArgs
        Public Property WebKitBrowser As WebKitBrowser
    End Class

    Public Class PluginFailedErrorEventArgs
        Inherits EventArgs
    End Class

    Public Class GeolocationRequestEventArgs
        Inherits EventArgs
        ''' <summary>Set by the handler: True lets the page have the position.</summary>
        Public Property Allow As Boolean
    End Class

    Public Class ShowJavaScriptAlertPanelEventArgs
        Inherits EventArgs
        Public Property Message As String
    End Class

    Public Class ShowJavaScriptPromptPanelEventArgs
        Inherits EventArgs
        Public Property Message As String
        Public Property DefaultValue As String
        ''' <summary>Set by the handler: the text the page gets back.</summary>
        Public Property ReturnValue As String
    End Class

    Public Class ShowJavaScriptConfirmPanelEventArgs
        Inherits EventArgs
        Public Property Message As String
        ''' <summary>Set by the handler: True for yes.</summary>
        Public Property ReturnValue As Boolean
    End Class
End Namespace
