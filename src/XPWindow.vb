''' <summary>
''' Reloads Form1's character on a single timer tick, stopping the timer so it fires once.
''' </summary>
Public Class XPWindow

    Private Sub ACSTimer_Tick(sender As Object, e As EventArgs) Handles ACSTimer.Tick
        ACSTimer.Stop()
        Form1.LoadCharacter()
    End Sub
End Class
