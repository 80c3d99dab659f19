''' <summary>
''' Shows a splash form that closes itself on the first TimerMain tick, or earlier if the user
''' clicks it.
''' </summary>
Public Class FormSplash

    Private Sub FormSplash_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        TimerMain.Start()
    End Sub

    Private Sub FormSplash_Click(sender As Object, e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub TimerMain_Tick(sender As Object, e As System.EventArgs) Handles TimerMain.Tick
        Me.Close()
    End Sub
End Class
