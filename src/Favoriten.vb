''' <summary>
''' Keeps a nine-slot speed dial whose addresses live in the user settings L1 to L9, each mirrored
''' in the control of the same name. Load copies the stored values into the slots. Each P button
''' copies the current text of Form1's ToolStripComboBox1 into its slot, and each X button blanks
''' its slot. Clicking a slot brings Form1 forward, navigates its selected tab's browser to that
''' slot's text, then closes this form. Edits change My.Settings in memory at once but are saved
''' only by the FormClosing handler, so every way of closing, including a slot click or Button1,
''' persists them.
''' </summary>
Public Class Favoriten
    ''' <summary>
    ''' X1 to X9 follow one pattern: clear the visible slot and its setting together so the two
    ''' never disagree; the empty value is saved only when the form closes.
    ''' </summary>
    Private Sub X1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X1.Click
        L1.Text = ""
        My.Settings.L1 = ""
    End Sub
    Private Sub X2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X2.Click
        L2.Text = ""
        My.Settings.L2 = ""
    End Sub
    Private Sub X3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X3.Click
        L3.Text = ""
        My.Settings.L3 = ""
    End Sub
    Private Sub X4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X4.Click
        L4.Text = ""
        My.Settings.L4 = ""
    End Sub

    Private Sub X5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X5.Click
        L5.Text = ""
        My.Settings.L5 = ""
    End Sub

    Private Sub X6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X6.Click
        L6.Text = ""
        My.Settings.L6 = ""
    End Sub

    Private Sub X7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X7.Click
        L7.Text = ""
        My.Settings.L7 = ""
    End Sub

    Private Sub X8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X8.Click
        L8.Text = ""
        My.Settings.L8 = ""
    End Sub

    Private Sub X9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles X9.Click
        L9.Text = ""
        My.Settings.L9 = ""
    End Sub

    ''' <summary>
    ''' P1 to P9 copy the combo box text verbatim, empty text included, into both the slot and its
    ''' setting; Form1 here is the default instance, so the value comes from that instance's
    ''' ToolStripComboBox1.
    ''' </summary>
    Private Sub P1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1.Click
        L1.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L1 = Form1.ToolStripComboBox1.Text

    End Sub

    Private Sub P2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P2.Click
        L2.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L2 = Form1.ToolStripComboBox1.Text
    End Sub

    Private Sub P3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P3.Click
        L3.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L3 = Form1.ToolStripComboBox1.Text
    End Sub

    Private Sub P4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P4.Click
        L4.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L4 = Form1.ToolStripComboBox1.Text
    End Sub

    Private Sub P5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P5.Click
        L5.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L5 = Form1.ToolStripComboBox1.Text
    End Sub

    Private Sub P6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P6.Click
        L6.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L6 = Form1.ToolStripComboBox1.Text
    End Sub

    Private Sub P7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P7.Click
        L7.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L7 = Form1.ToolStripComboBox1.Text
    End Sub

    Private Sub P8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P8.Click
        L8.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L8 = Form1.ToolStripComboBox1.Text
    End Sub

    Private Sub P9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P9.Click
        L9.Text = Form1.ToolStripComboBox1.Text
        My.Settings.L9 = Form1.ToolStripComboBox1.Text
    End Sub

    ''' <summary>
    ''' L1 to L9 share one pattern: show Form1, navigate its current tab, then close this form,
    ''' which raises FormClosing and so saves any slot edits made before the click.
    ''' </summary>
    Private Sub L1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L1.Click
        Form1.Show()
        ' This requires SelectedTab to be set and its first child control to be a WebKitBrowser;
        ' CType throws InvalidCastException if Controls(0) is any other type.
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L1.Text)
        Me.Close()
    End Sub
    Private Sub L2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L2.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L2.Text)
        Me.Close()
    End Sub
    Private Sub L3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L3.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L3.Text)
        Me.Close()
    End Sub

    Private Sub L4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L4.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L4.Text)
        Me.Close()
    End Sub

    Private Sub L5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L5.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L5.Text)
        Me.Close()
    End Sub

    Private Sub L6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L6.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L6.Text)
        Me.Close()
    End Sub

    Private Sub L7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L7.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L7.Text)
        Me.Close()
    End Sub

    Private Sub L8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L8.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L8.Text)
        Me.Close()
    End Sub

    Private Sub L9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L9.Click
        Form1.Show()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).Navigate(L9.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Localizes captions first and then fills the slots, so the slots show stored addresses
    ''' whichever language is active.
    ''' </summary>
    Private Sub Favoriten_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the English setting changes these captions; otherwise the texts set in the designer
        ' stay.
        If My.Settings.IsEnglish = True Then
            Label2.Text = "Speed dial"
            Label3.Text = "Tip:" & vbCrLf & "You can also use shortcuts like" & vbCrLf & "Ctrl+1 or Ctrl+2 while you browse."
            Button1.Text = "OK"
        End If
        ' Slots are refilled from My.Settings on every load, so reopening the form shows values
        ' edited earlier in this session even if they have not been saved yet.
        L1.Text = My.Settings.L1
        L2.Text = My.Settings.L2
        L3.Text = My.Settings.L3
        L4.Text = My.Settings.L4
        L5.Text = My.Settings.L5
        L6.Text = My.Settings.L6
        L7.Text = My.Settings.L7
        L8.Text = My.Settings.L8
        L9.Text = My.Settings.L9
    End Sub

    ''' <summary>
    ''' Single save point for all slot edits; changes from the X and P buttons reach storage only
    ''' through this handler.
    ''' </summary>
    Private Sub Favoriten_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Closing here also runs the FormClosing save, so OK keeps every edit made while the form was
    ''' open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
