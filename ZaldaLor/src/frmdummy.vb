''' <summary>
''' Two timers shut the application down: Timer1 closes frmMain, and Timer2 closes frmTrial and
''' frmMain. Each then calls End to stop the process.
''' </summary>
Public Class frmDummy

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        frmTrial.Close()
        frmMain.Close()
        End
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        frmMain.Close()
        End
    End Sub
End Class
