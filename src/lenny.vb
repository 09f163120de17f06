''' <summary>
''' Clicking Label1 pops up a message box showing a text face.
''' </summary>
Public Class lenny

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        MsgBox("( ͡° ͜ʖ ͡°)")
    End Sub
End Class
