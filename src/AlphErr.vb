' Form whose only shown behavior is closing itself when the HnENTBt button is clicked.
Option Strict Off
Option Explicit On

Friend Class AlphErr
    Inherits System.Windows.Forms.Form

    Private Sub HnENTBt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HnENTBt.Click
        Me.Close()
    End Sub
End Class
