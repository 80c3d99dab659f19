Public Class FormSaveComplete

    Public Sub StartClose() 'Starts the timer that closes the form
        TimerClose.Start()
    End Sub

    ''' <summary>
    ''' Interval is 1000 ms, so the form closes one second after StartClose.
    ''' </summary>
    Private Sub TimerClose_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerClose.Tick
        Me.Close()
    End Sub


End Class
