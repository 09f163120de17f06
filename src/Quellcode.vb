''' <summary>
''' Shows the source of the page in Form1's selected tab.
''' </summary>
Public Class Quellcode

    Private Sub Quellcode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = CType(Form1.TabControl1.SelectedTab.Controls(0), WebKit.WebKitBrowser).DocumentText
    End Sub
End Class
