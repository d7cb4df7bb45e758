''' <summary>
''' Three buttons on the form each play a different embedded sound with My.Computer.Audio in
''' background mode, so each click handler returns at once and the form stays usable while the sound
''' plays.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Audio.Play plays WAV data; ResourcesTest checks that all three sound resources start
        ' with a RIFF/WAVE header.
        My.Computer.Audio.Play(My.Resources.la440, AudioPlayMode.Background)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Computer.Audio.Play(My.Resources.CHECKBAS, AudioPlayMode.Background)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Computer.Audio.Play(My.Resources.CHECKTT, AudioPlayMode.Background)
    End Sub
End Class
