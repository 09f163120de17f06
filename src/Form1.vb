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


End Class
