''' <summary>
''' Help screen, opened from HELP on the start screen and from ABOUT on the control panel.
''' </summary>
Public Class Help

    Private Sub BTNExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNExit.Click
        Me.Close()
    End Sub
End Class
