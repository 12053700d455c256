''' <summary>
''' Plays the WAV file chosen with Ouvrir; Lecture reads the choice back from OpenFileDialog1.
''' Background mode: WaitToComplete hangs under Mono where there is no sound card.
''' </summary>
Public Class music

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Label1.Text = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.FileName = "" Then
            MsgBox("Choisissez d'abord un fichier WAV avec Ouvrir.", MsgBoxStyle.Information, "MusicPlayer")
        Else
            My.Computer.Audio.Play(OpenFileDialog1.FileName, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Computer.Audio.Stop()
    End Sub
End Class
