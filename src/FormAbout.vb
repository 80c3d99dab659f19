''' <summary>
''' Plays one resource sound in the background when the form loads and another when it begins
''' closing.
''' </summary>
Public Class FormAbout
    Private Sub FormAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        My.Computer.Audio.Play(My.Resources.sHurray, AudioPlayMode.Background)
    End Sub

    Private Sub FormAbout_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Background mode returns at once, so closing goes ahead without waiting for the sound to
        ' finish.
        My.Computer.Audio.Play(My.Resources.sBack, AudioPlayMode.Background)
    End Sub
End Class
