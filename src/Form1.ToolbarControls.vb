' Declares the controls, menu items, dialogs, timers and other components that Form1 holds as
' Friend WithEvents fields, so other code in the assembly can reach them and event handlers
' elsewhere in the partial class can bind to them with Handles clauses. Each field is Nothing
' until an instance is assigned to it, and VB moves Handles-bound handlers over to each new
' instance when the field is reassigned.
Imports System.Windows.Interop
Imports System.Windows
Imports OpenWebKitSharp



Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Items such as the buttons and combo boxes below only render and raise events once they are
    ''' added to a strip's Items collection.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SmartMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Label1 is a ToolStripStatusLabel, so it lives inside a status strip, unlike Label8, which is
    ''' a standalone Label.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' ProgressBar1 is a ToolStripProgressBar and is shown only when hosted in a strip.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents AddOnCenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' A split button raises ButtonClick for its main part and opens its DropDownItems from the
    ''' arrow, so the two parts need separate handling.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents TabLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabHinzufügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AddOnsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedPacmanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MazeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PongoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecureLock As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents SichereVerbindungHergestelltToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiquidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmartSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ToolTip is a component rather than a control; its text is attached per control through
    ''' SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FavoritenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripButton7 is declared as a ToolStripSplitButton despite its name, so it has the same
    ''' click-or-drop-down split as the other split buttons.
    ''' </summary>
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents SeiteninformationenAnzeigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FacebookStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterStrip As System.Windows.Forms.ToolStripMenuItem


End Class
