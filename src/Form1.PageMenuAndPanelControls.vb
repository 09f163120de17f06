' Declares this part of Form1's control fields: a context menu with its items and separators,
' panels, labels, buttons, picture boxes, a text box, a status label, two timers and a WebKit
' browser control. Each field is Friend and WithEvents, so any part of the class can attach
' handlers through Handles clauses. Assigning a new object to a field moves those handlers to it.
' Every field holds Nothing until an instance is assigned, so touching a member before then throws
' a NullReferenceException.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The menu items and separators below are separate fields. A field alone does not place an
    ''' item in this menu; it appears only after being added to the menu's Items collection.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZurückToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VorwärtsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartsekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktualisierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Comes from the WebKit .NET library rather than Windows Forms. WithEvents lets its events be
    ''' handled like those of the standard controls.
    ''' </summary>
    Friend WithEvents WebKitBrowser1 As WebKit.WebKitBrowser
    ''' <summary>
    ''' A ToolStripStatusLabel is drawn only inside a ToolStrip such as a StatusStrip, not directly
    ''' on the form.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread only while Enabled, so its handlers can
    ''' change controls without Invoke.
    ''' </summary>
    Friend WithEvents Rollout As System.Windows.Forms.Timer
    Friend WithEvents NotiPlace1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same UI-thread rule applies here.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents IncognitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotiPlace2 As System.Windows.Forms.PictureBox
    Friend WithEvents ZuFavoritenHinzufügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchnellzugriffeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FavoritenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotiPlace3 As System.Windows.Forms.PictureBox
    Friend WithEvents searchpan As System.Windows.Forms.Panel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
End Class
